<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPositionTable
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
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.plSection = New System.Windows.Forms.Panel
        Me.btnSection10 = New System.Windows.Forms.Button
        Me.btnSection9 = New System.Windows.Forms.Button
        Me.btnSection8 = New System.Windows.Forms.Button
        Me.btnSection7 = New System.Windows.Forms.Button
        Me.btnSection6 = New System.Windows.Forms.Button
        Me.btnSection5 = New System.Windows.Forms.Button
        Me.btnSection4 = New System.Windows.Forms.Button
        Me.btnSection3 = New System.Windows.Forms.Button
        Me.btnSection2 = New System.Windows.Forms.Button
        Me.btnSection1 = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.btnSectionAdd = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.txtSection = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblSection = New System.Windows.Forms.Label
        Me.btnTableAdd = New System.Windows.Forms.Button
        Me.btnTableDelete = New System.Windows.Forms.Button
        Me.txtTable = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.plMainButton = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.btnTable40 = New System.Windows.Forms.Button
        Me.btnTable39 = New System.Windows.Forms.Button
        Me.btnTable38 = New System.Windows.Forms.Button
        Me.btnTable37 = New System.Windows.Forms.Button
        Me.btnTable36 = New System.Windows.Forms.Button
        Me.btnTable35 = New System.Windows.Forms.Button
        Me.btnTable34 = New System.Windows.Forms.Button
        Me.btnTable33 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnTable32 = New System.Windows.Forms.Button
        Me.btnTable31 = New System.Windows.Forms.Button
        Me.btnTable30 = New System.Windows.Forms.Button
        Me.btnTable29 = New System.Windows.Forms.Button
        Me.btnTable28 = New System.Windows.Forms.Button
        Me.btnTable27 = New System.Windows.Forms.Button
        Me.btnTable26 = New System.Windows.Forms.Button
        Me.btnTable25 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnTable24 = New System.Windows.Forms.Button
        Me.btnTable23 = New System.Windows.Forms.Button
        Me.btnTable22 = New System.Windows.Forms.Button
        Me.btnTable21 = New System.Windows.Forms.Button
        Me.btnTable20 = New System.Windows.Forms.Button
        Me.btnTable19 = New System.Windows.Forms.Button
        Me.btnTable18 = New System.Windows.Forms.Button
        Me.btnTable17 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.btnTable16 = New System.Windows.Forms.Button
        Me.btnTable15 = New System.Windows.Forms.Button
        Me.btnTable14 = New System.Windows.Forms.Button
        Me.btnTable13 = New System.Windows.Forms.Button
        Me.btnTable12 = New System.Windows.Forms.Button
        Me.btnTable11 = New System.Windows.Forms.Button
        Me.btnTable10 = New System.Windows.Forms.Button
        Me.btnTable9 = New System.Windows.Forms.Button
        Me.plItem3 = New System.Windows.Forms.Panel
        Me.btnTable8 = New System.Windows.Forms.Button
        Me.btnTable7 = New System.Windows.Forms.Button
        Me.btnTable6 = New System.Windows.Forms.Button
        Me.btnTable5 = New System.Windows.Forms.Button
        Me.btnTable4 = New System.Windows.Forms.Button
        Me.btnTable3 = New System.Windows.Forms.Button
        Me.btnTable2 = New System.Windows.Forms.Button
        Me.btnTable1 = New System.Windows.Forms.Button
        Me.FNBDataSet = New TouchFNB.FNBDataSet
        Me.AcPosSectionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcPosSectionTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcPosSectionTableAdapter
        Me.AcPosTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcPosTableTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcPosTableTableAdapter
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.plSection.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.plMainButton.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.plItem3.SuspendLayout()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcPosSectionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcPosTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1036, 73)
        Me.Panel1.TabIndex = 12
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKeyboard, Me.btnSave, Me.btnCancel})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(650, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(386, 73)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = My.Resources.Resources.Keyboard1
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(141, 70)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'btnSave
        '
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Image = My.Resources.Resources.Tick
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(115, 70)
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTipText = "Save (Ctl + Enter)"
        '
        'btnCancel
        '
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Image = My.Resources.Resources.Cancel_Document
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(127, 70)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTipText = "Cancel (Esc)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(568, 39)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Sections and Tables Maintenance"
        '
        'plSection
        '
        Me.plSection.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plSection.Controls.Add(Me.btnSection10)
        Me.plSection.Controls.Add(Me.btnSection9)
        Me.plSection.Controls.Add(Me.btnSection8)
        Me.plSection.Controls.Add(Me.btnSection7)
        Me.plSection.Controls.Add(Me.btnSection6)
        Me.plSection.Controls.Add(Me.btnSection5)
        Me.plSection.Controls.Add(Me.btnSection4)
        Me.plSection.Controls.Add(Me.btnSection3)
        Me.plSection.Controls.Add(Me.btnSection2)
        Me.plSection.Controls.Add(Me.btnSection1)
        Me.plSection.Controls.Add(Me.Panel11)
        Me.plSection.Dock = System.Windows.Forms.DockStyle.Left
        Me.plSection.Location = New System.Drawing.Point(0, 73)
        Me.plSection.Name = "plSection"
        Me.plSection.Size = New System.Drawing.Size(165, 707)
        Me.plSection.TabIndex = 22
        '
        'btnSection10
        '
        Me.btnSection10.AllowDrop = True
        Me.btnSection10.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection10.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection10.ForeColor = System.Drawing.Color.White
        Me.btnSection10.Location = New System.Drawing.Point(0, 639)
        Me.btnSection10.Name = "btnSection10"
        Me.btnSection10.Size = New System.Drawing.Size(165, 56)
        Me.btnSection10.TabIndex = 21
        Me.btnSection10.Tag = "10"
        Me.btnSection10.UseVisualStyleBackColor = False
        '
        'btnSection9
        '
        Me.btnSection9.AllowDrop = True
        Me.btnSection9.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection9.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection9.ForeColor = System.Drawing.Color.White
        Me.btnSection9.Location = New System.Drawing.Point(0, 583)
        Me.btnSection9.Name = "btnSection9"
        Me.btnSection9.Size = New System.Drawing.Size(165, 56)
        Me.btnSection9.TabIndex = 20
        Me.btnSection9.Tag = "9"
        Me.btnSection9.UseVisualStyleBackColor = False
        '
        'btnSection8
        '
        Me.btnSection8.AllowDrop = True
        Me.btnSection8.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection8.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection8.ForeColor = System.Drawing.Color.White
        Me.btnSection8.Location = New System.Drawing.Point(0, 527)
        Me.btnSection8.Name = "btnSection8"
        Me.btnSection8.Size = New System.Drawing.Size(165, 56)
        Me.btnSection8.TabIndex = 19
        Me.btnSection8.Tag = "8"
        Me.btnSection8.UseVisualStyleBackColor = False
        '
        'btnSection7
        '
        Me.btnSection7.AllowDrop = True
        Me.btnSection7.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection7.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection7.ForeColor = System.Drawing.Color.White
        Me.btnSection7.Location = New System.Drawing.Point(0, 471)
        Me.btnSection7.Name = "btnSection7"
        Me.btnSection7.Size = New System.Drawing.Size(165, 56)
        Me.btnSection7.TabIndex = 18
        Me.btnSection7.Tag = "7"
        Me.btnSection7.UseVisualStyleBackColor = False
        '
        'btnSection6
        '
        Me.btnSection6.AllowDrop = True
        Me.btnSection6.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection6.ForeColor = System.Drawing.Color.White
        Me.btnSection6.Location = New System.Drawing.Point(0, 415)
        Me.btnSection6.Name = "btnSection6"
        Me.btnSection6.Size = New System.Drawing.Size(165, 56)
        Me.btnSection6.TabIndex = 17
        Me.btnSection6.Tag = "6"
        Me.btnSection6.UseVisualStyleBackColor = False
        '
        'btnSection5
        '
        Me.btnSection5.AllowDrop = True
        Me.btnSection5.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection5.ForeColor = System.Drawing.Color.White
        Me.btnSection5.Location = New System.Drawing.Point(0, 359)
        Me.btnSection5.Name = "btnSection5"
        Me.btnSection5.Size = New System.Drawing.Size(165, 56)
        Me.btnSection5.TabIndex = 16
        Me.btnSection5.Tag = "5"
        Me.btnSection5.UseVisualStyleBackColor = False
        '
        'btnSection4
        '
        Me.btnSection4.AllowDrop = True
        Me.btnSection4.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection4.ForeColor = System.Drawing.Color.White
        Me.btnSection4.Location = New System.Drawing.Point(0, 303)
        Me.btnSection4.Name = "btnSection4"
        Me.btnSection4.Size = New System.Drawing.Size(165, 56)
        Me.btnSection4.TabIndex = 15
        Me.btnSection4.Tag = "4"
        Me.btnSection4.UseVisualStyleBackColor = False
        '
        'btnSection3
        '
        Me.btnSection3.AllowDrop = True
        Me.btnSection3.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection3.ForeColor = System.Drawing.Color.White
        Me.btnSection3.Location = New System.Drawing.Point(0, 247)
        Me.btnSection3.Name = "btnSection3"
        Me.btnSection3.Size = New System.Drawing.Size(165, 56)
        Me.btnSection3.TabIndex = 14
        Me.btnSection3.Tag = "3"
        Me.btnSection3.UseVisualStyleBackColor = False
        '
        'btnSection2
        '
        Me.btnSection2.AllowDrop = True
        Me.btnSection2.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection2.ForeColor = System.Drawing.Color.White
        Me.btnSection2.Location = New System.Drawing.Point(0, 191)
        Me.btnSection2.Name = "btnSection2"
        Me.btnSection2.Size = New System.Drawing.Size(165, 56)
        Me.btnSection2.TabIndex = 13
        Me.btnSection2.Tag = "2"
        Me.btnSection2.UseVisualStyleBackColor = False
        '
        'btnSection1
        '
        Me.btnSection1.AllowDrop = True
        Me.btnSection1.BackColor = System.Drawing.Color.MediumPurple
        Me.btnSection1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSection1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSection1.ForeColor = System.Drawing.Color.White
        Me.btnSection1.Location = New System.Drawing.Point(0, 135)
        Me.btnSection1.Name = "btnSection1"
        Me.btnSection1.Size = New System.Drawing.Size(165, 56)
        Me.btnSection1.TabIndex = 12
        Me.btnSection1.Tag = "1"
        Me.btnSection1.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.btnSectionAdd)
        Me.Panel11.Controls.Add(Me.Button10)
        Me.Panel11.Controls.Add(Me.txtSection)
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(165, 135)
        Me.Panel11.TabIndex = 11
        '
        'btnSectionAdd
        '
        Me.btnSectionAdd.AutoSize = True
        Me.btnSectionAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSectionAdd.BackgroundImage = My.Resources.Resources.Plus
        Me.btnSectionAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSectionAdd.Location = New System.Drawing.Point(16, 68)
        Me.btnSectionAdd.Name = "btnSectionAdd"
        Me.btnSectionAdd.Size = New System.Drawing.Size(64, 64)
        Me.btnSectionAdd.TabIndex = 17
        Me.btnSectionAdd.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button10.BackgroundImage = My.Resources.Resources.Minus
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Location = New System.Drawing.Point(86, 68)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 64)
        Me.Button10.TabIndex = 16
        Me.Button10.UseVisualStyleBackColor = False
        '
        'txtSection
        '
        Me.txtSection.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(6, 37)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Size = New System.Drawing.Size(153, 31)
        Me.txtSection.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 25)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Sections"
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.White
        Me.Splitter1.Location = New System.Drawing.Point(165, 73)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 707)
        Me.Splitter1.TabIndex = 23
        Me.Splitter1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lblSection)
        Me.Panel2.Controls.Add(Me.btnTableAdd)
        Me.Panel2.Controls.Add(Me.btnTableDelete)
        Me.Panel2.Controls.Add(Me.txtTable)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.plMainButton)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(168, 73)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(868, 707)
        Me.Panel2.TabIndex = 24
        '
        'lblSection
        '
        Me.lblSection.AutoSize = True
        Me.lblSection.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblSection.ForeColor = System.Drawing.Color.Black
        Me.lblSection.Location = New System.Drawing.Point(223, 8)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(0, 29)
        Me.lblSection.TabIndex = 31
        '
        'btnTableAdd
        '
        Me.btnTableAdd.AutoSize = True
        Me.btnTableAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTableAdd.BackgroundImage = My.Resources.Resources.Plus
        Me.btnTableAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTableAdd.Location = New System.Drawing.Point(37, 68)
        Me.btnTableAdd.Name = "btnTableAdd"
        Me.btnTableAdd.Size = New System.Drawing.Size(64, 64)
        Me.btnTableAdd.TabIndex = 30
        Me.btnTableAdd.UseVisualStyleBackColor = False
        '
        'btnTableDelete
        '
        Me.btnTableDelete.AutoSize = True
        Me.btnTableDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTableDelete.BackgroundImage = My.Resources.Resources.Minus
        Me.btnTableDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTableDelete.Location = New System.Drawing.Point(107, 68)
        Me.btnTableDelete.Name = "btnTableDelete"
        Me.btnTableDelete.Size = New System.Drawing.Size(64, 64)
        Me.btnTableDelete.TabIndex = 29
        Me.btnTableDelete.UseVisualStyleBackColor = False
        '
        'txtTable
        '
        Me.txtTable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTable.Location = New System.Drawing.Point(25, 37)
        Me.txtTable.Name = "txtTable"
        Me.txtTable.Size = New System.Drawing.Size(152, 31)
        Me.txtTable.TabIndex = 28
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(19, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 25)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Tables for Section : "
        '
        'plMainButton
        '
        Me.plMainButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plMainButton.Controls.Add(Me.Panel5)
        Me.plMainButton.Controls.Add(Me.Panel4)
        Me.plMainButton.Controls.Add(Me.Panel3)
        Me.plMainButton.Controls.Add(Me.Panel6)
        Me.plMainButton.Controls.Add(Me.plItem3)
        Me.plMainButton.Location = New System.Drawing.Point(25, 135)
        Me.plMainButton.Name = "plMainButton"
        Me.plMainButton.Size = New System.Drawing.Size(824, 610)
        Me.plMainButton.TabIndex = 25
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.Controls.Add(Me.btnTable40)
        Me.Panel5.Controls.Add(Me.btnTable39)
        Me.Panel5.Controls.Add(Me.btnTable38)
        Me.Panel5.Controls.Add(Me.btnTable37)
        Me.Panel5.Controls.Add(Me.btnTable36)
        Me.Panel5.Controls.Add(Me.btnTable35)
        Me.Panel5.Controls.Add(Me.btnTable34)
        Me.Panel5.Controls.Add(Me.btnTable33)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(663, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(150, 610)
        Me.Panel5.TabIndex = 26
        '
        'btnTable40
        '
        Me.btnTable40.AllowDrop = True
        Me.btnTable40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable40.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable40.ForeColor = System.Drawing.Color.Black
        Me.btnTable40.Location = New System.Drawing.Point(0, 483)
        Me.btnTable40.Name = "btnTable40"
        Me.btnTable40.Size = New System.Drawing.Size(150, 69)
        Me.btnTable40.TabIndex = 7
        Me.btnTable40.Tag = "40"
        Me.btnTable40.Text = "Button35"
        Me.btnTable40.UseVisualStyleBackColor = True
        '
        'btnTable39
        '
        Me.btnTable39.AllowDrop = True
        Me.btnTable39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable39.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable39.ForeColor = System.Drawing.Color.Black
        Me.btnTable39.Location = New System.Drawing.Point(0, 414)
        Me.btnTable39.Name = "btnTable39"
        Me.btnTable39.Size = New System.Drawing.Size(150, 69)
        Me.btnTable39.TabIndex = 6
        Me.btnTable39.Tag = "39"
        Me.btnTable39.Text = "Button36"
        Me.btnTable39.UseVisualStyleBackColor = True
        '
        'btnTable38
        '
        Me.btnTable38.AllowDrop = True
        Me.btnTable38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable38.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable38.ForeColor = System.Drawing.Color.Black
        Me.btnTable38.Location = New System.Drawing.Point(0, 345)
        Me.btnTable38.Name = "btnTable38"
        Me.btnTable38.Size = New System.Drawing.Size(150, 69)
        Me.btnTable38.TabIndex = 5
        Me.btnTable38.Tag = "38"
        Me.btnTable38.Text = "Button37"
        Me.btnTable38.UseVisualStyleBackColor = True
        '
        'btnTable37
        '
        Me.btnTable37.AllowDrop = True
        Me.btnTable37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable37.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable37.ForeColor = System.Drawing.Color.Black
        Me.btnTable37.Location = New System.Drawing.Point(0, 276)
        Me.btnTable37.Name = "btnTable37"
        Me.btnTable37.Size = New System.Drawing.Size(150, 69)
        Me.btnTable37.TabIndex = 4
        Me.btnTable37.Tag = "37"
        Me.btnTable37.Text = "Button38"
        Me.btnTable37.UseVisualStyleBackColor = True
        '
        'btnTable36
        '
        Me.btnTable36.AllowDrop = True
        Me.btnTable36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable36.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable36.ForeColor = System.Drawing.Color.Black
        Me.btnTable36.Location = New System.Drawing.Point(0, 207)
        Me.btnTable36.Name = "btnTable36"
        Me.btnTable36.Size = New System.Drawing.Size(150, 69)
        Me.btnTable36.TabIndex = 3
        Me.btnTable36.Tag = "36"
        Me.btnTable36.Text = "Button39"
        Me.btnTable36.UseVisualStyleBackColor = True
        '
        'btnTable35
        '
        Me.btnTable35.AllowDrop = True
        Me.btnTable35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable35.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable35.ForeColor = System.Drawing.Color.Black
        Me.btnTable35.Location = New System.Drawing.Point(0, 138)
        Me.btnTable35.Name = "btnTable35"
        Me.btnTable35.Size = New System.Drawing.Size(150, 69)
        Me.btnTable35.TabIndex = 2
        Me.btnTable35.Tag = "35"
        Me.btnTable35.Text = "Button40"
        Me.btnTable35.UseVisualStyleBackColor = True
        '
        'btnTable34
        '
        Me.btnTable34.AllowDrop = True
        Me.btnTable34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable34.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable34.ForeColor = System.Drawing.Color.Black
        Me.btnTable34.Location = New System.Drawing.Point(0, 69)
        Me.btnTable34.Name = "btnTable34"
        Me.btnTable34.Size = New System.Drawing.Size(150, 69)
        Me.btnTable34.TabIndex = 1
        Me.btnTable34.Tag = "34"
        Me.btnTable34.Text = "Button41"
        Me.btnTable34.UseVisualStyleBackColor = True
        '
        'btnTable33
        '
        Me.btnTable33.AllowDrop = True
        Me.btnTable33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable33.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable33.ForeColor = System.Drawing.Color.Black
        Me.btnTable33.Location = New System.Drawing.Point(0, 0)
        Me.btnTable33.Name = "btnTable33"
        Me.btnTable33.Size = New System.Drawing.Size(150, 69)
        Me.btnTable33.TabIndex = 0
        Me.btnTable33.Tag = "33"
        Me.btnTable33.Text = "Button42"
        Me.btnTable33.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel4.Controls.Add(Me.btnTable32)
        Me.Panel4.Controls.Add(Me.btnTable31)
        Me.Panel4.Controls.Add(Me.btnTable30)
        Me.Panel4.Controls.Add(Me.btnTable29)
        Me.Panel4.Controls.Add(Me.btnTable28)
        Me.Panel4.Controls.Add(Me.btnTable27)
        Me.Panel4.Controls.Add(Me.btnTable26)
        Me.Panel4.Controls.Add(Me.btnTable25)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(495, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.Panel4.Size = New System.Drawing.Size(168, 610)
        Me.Panel4.TabIndex = 25
        '
        'btnTable32
        '
        Me.btnTable32.AllowDrop = True
        Me.btnTable32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable32.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable32.ForeColor = System.Drawing.Color.Black
        Me.btnTable32.Location = New System.Drawing.Point(0, 483)
        Me.btnTable32.Name = "btnTable32"
        Me.btnTable32.Size = New System.Drawing.Size(153, 69)
        Me.btnTable32.TabIndex = 7
        Me.btnTable32.Tag = "32"
        Me.btnTable32.Text = "Button18"
        Me.btnTable32.UseVisualStyleBackColor = True
        '
        'btnTable31
        '
        Me.btnTable31.AllowDrop = True
        Me.btnTable31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable31.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable31.ForeColor = System.Drawing.Color.Black
        Me.btnTable31.Location = New System.Drawing.Point(0, 414)
        Me.btnTable31.Name = "btnTable31"
        Me.btnTable31.Size = New System.Drawing.Size(153, 69)
        Me.btnTable31.TabIndex = 6
        Me.btnTable31.Tag = "31"
        Me.btnTable31.Text = "Button19"
        Me.btnTable31.UseVisualStyleBackColor = True
        '
        'btnTable30
        '
        Me.btnTable30.AllowDrop = True
        Me.btnTable30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable30.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable30.ForeColor = System.Drawing.Color.Black
        Me.btnTable30.Location = New System.Drawing.Point(0, 345)
        Me.btnTable30.Name = "btnTable30"
        Me.btnTable30.Size = New System.Drawing.Size(153, 69)
        Me.btnTable30.TabIndex = 5
        Me.btnTable30.Tag = "30"
        Me.btnTable30.Text = "Button20"
        Me.btnTable30.UseVisualStyleBackColor = True
        '
        'btnTable29
        '
        Me.btnTable29.AllowDrop = True
        Me.btnTable29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable29.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable29.ForeColor = System.Drawing.Color.Black
        Me.btnTable29.Location = New System.Drawing.Point(0, 276)
        Me.btnTable29.Name = "btnTable29"
        Me.btnTable29.Size = New System.Drawing.Size(153, 69)
        Me.btnTable29.TabIndex = 4
        Me.btnTable29.Tag = "29"
        Me.btnTable29.Text = "Button30"
        Me.btnTable29.UseVisualStyleBackColor = True
        '
        'btnTable28
        '
        Me.btnTable28.AllowDrop = True
        Me.btnTable28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable28.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable28.ForeColor = System.Drawing.Color.Black
        Me.btnTable28.Location = New System.Drawing.Point(0, 207)
        Me.btnTable28.Name = "btnTable28"
        Me.btnTable28.Size = New System.Drawing.Size(153, 69)
        Me.btnTable28.TabIndex = 3
        Me.btnTable28.Tag = "28"
        Me.btnTable28.Text = "Button31"
        Me.btnTable28.UseVisualStyleBackColor = True
        '
        'btnTable27
        '
        Me.btnTable27.AllowDrop = True
        Me.btnTable27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable27.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable27.ForeColor = System.Drawing.Color.Black
        Me.btnTable27.Location = New System.Drawing.Point(0, 138)
        Me.btnTable27.Name = "btnTable27"
        Me.btnTable27.Size = New System.Drawing.Size(153, 69)
        Me.btnTable27.TabIndex = 2
        Me.btnTable27.Tag = "27"
        Me.btnTable27.Text = "Button32"
        Me.btnTable27.UseVisualStyleBackColor = True
        '
        'btnTable26
        '
        Me.btnTable26.AllowDrop = True
        Me.btnTable26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable26.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable26.ForeColor = System.Drawing.Color.Black
        Me.btnTable26.Location = New System.Drawing.Point(0, 69)
        Me.btnTable26.Name = "btnTable26"
        Me.btnTable26.Size = New System.Drawing.Size(153, 69)
        Me.btnTable26.TabIndex = 1
        Me.btnTable26.Tag = "26"
        Me.btnTable26.Text = "Button33"
        Me.btnTable26.UseVisualStyleBackColor = True
        '
        'btnTable25
        '
        Me.btnTable25.AllowDrop = True
        Me.btnTable25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable25.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable25.ForeColor = System.Drawing.Color.Black
        Me.btnTable25.Location = New System.Drawing.Point(0, 0)
        Me.btnTable25.Name = "btnTable25"
        Me.btnTable25.Size = New System.Drawing.Size(153, 69)
        Me.btnTable25.TabIndex = 0
        Me.btnTable25.Tag = "25"
        Me.btnTable25.Text = "Button34"
        Me.btnTable25.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.Controls.Add(Me.btnTable24)
        Me.Panel3.Controls.Add(Me.btnTable23)
        Me.Panel3.Controls.Add(Me.btnTable22)
        Me.Panel3.Controls.Add(Me.btnTable21)
        Me.Panel3.Controls.Add(Me.btnTable20)
        Me.Panel3.Controls.Add(Me.btnTable19)
        Me.Panel3.Controls.Add(Me.btnTable18)
        Me.Panel3.Controls.Add(Me.btnTable17)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(330, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.Panel3.Size = New System.Drawing.Size(165, 610)
        Me.Panel3.TabIndex = 24
        '
        'btnTable24
        '
        Me.btnTable24.AllowDrop = True
        Me.btnTable24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable24.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable24.ForeColor = System.Drawing.Color.Black
        Me.btnTable24.Location = New System.Drawing.Point(0, 483)
        Me.btnTable24.Name = "btnTable24"
        Me.btnTable24.Size = New System.Drawing.Size(150, 69)
        Me.btnTable24.TabIndex = 7
        Me.btnTable24.Tag = "24"
        Me.btnTable24.Text = "Button9"
        Me.btnTable24.UseVisualStyleBackColor = True
        '
        'btnTable23
        '
        Me.btnTable23.AllowDrop = True
        Me.btnTable23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable23.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable23.ForeColor = System.Drawing.Color.Black
        Me.btnTable23.Location = New System.Drawing.Point(0, 414)
        Me.btnTable23.Name = "btnTable23"
        Me.btnTable23.Size = New System.Drawing.Size(150, 69)
        Me.btnTable23.TabIndex = 6
        Me.btnTable23.Tag = "23"
        Me.btnTable23.Text = "Button11"
        Me.btnTable23.UseVisualStyleBackColor = True
        '
        'btnTable22
        '
        Me.btnTable22.AllowDrop = True
        Me.btnTable22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable22.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable22.ForeColor = System.Drawing.Color.Black
        Me.btnTable22.Location = New System.Drawing.Point(0, 345)
        Me.btnTable22.Name = "btnTable22"
        Me.btnTable22.Size = New System.Drawing.Size(150, 69)
        Me.btnTable22.TabIndex = 5
        Me.btnTable22.Tag = "22"
        Me.btnTable22.Text = "Button12"
        Me.btnTable22.UseVisualStyleBackColor = True
        '
        'btnTable21
        '
        Me.btnTable21.AllowDrop = True
        Me.btnTable21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable21.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable21.ForeColor = System.Drawing.Color.Black
        Me.btnTable21.Location = New System.Drawing.Point(0, 276)
        Me.btnTable21.Name = "btnTable21"
        Me.btnTable21.Size = New System.Drawing.Size(150, 69)
        Me.btnTable21.TabIndex = 4
        Me.btnTable21.Tag = "21"
        Me.btnTable21.Text = "Button13"
        Me.btnTable21.UseVisualStyleBackColor = True
        '
        'btnTable20
        '
        Me.btnTable20.AllowDrop = True
        Me.btnTable20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable20.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable20.ForeColor = System.Drawing.Color.Black
        Me.btnTable20.Location = New System.Drawing.Point(0, 207)
        Me.btnTable20.Name = "btnTable20"
        Me.btnTable20.Size = New System.Drawing.Size(150, 69)
        Me.btnTable20.TabIndex = 3
        Me.btnTable20.Tag = "20"
        Me.btnTable20.Text = "Button14"
        Me.btnTable20.UseVisualStyleBackColor = True
        '
        'btnTable19
        '
        Me.btnTable19.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnTable19.AllowDrop = True
        Me.btnTable19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable19.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable19.ForeColor = System.Drawing.Color.Black
        Me.btnTable19.Location = New System.Drawing.Point(0, 138)
        Me.btnTable19.Name = "btnTable19"
        Me.btnTable19.Size = New System.Drawing.Size(150, 69)
        Me.btnTable19.TabIndex = 2
        Me.btnTable19.Tag = "19"
        Me.btnTable19.Text = "Button15"
        Me.btnTable19.UseVisualStyleBackColor = True
        '
        'btnTable18
        '
        Me.btnTable18.AllowDrop = True
        Me.btnTable18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable18.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable18.ForeColor = System.Drawing.Color.Black
        Me.btnTable18.Location = New System.Drawing.Point(0, 69)
        Me.btnTable18.Name = "btnTable18"
        Me.btnTable18.Size = New System.Drawing.Size(150, 69)
        Me.btnTable18.TabIndex = 1
        Me.btnTable18.Tag = "18"
        Me.btnTable18.Text = "Button16"
        Me.btnTable18.UseVisualStyleBackColor = True
        '
        'btnTable17
        '
        Me.btnTable17.AllowDrop = True
        Me.btnTable17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable17.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable17.ForeColor = System.Drawing.Color.Black
        Me.btnTable17.Location = New System.Drawing.Point(0, 0)
        Me.btnTable17.Name = "btnTable17"
        Me.btnTable17.Size = New System.Drawing.Size(150, 69)
        Me.btnTable17.TabIndex = 0
        Me.btnTable17.Tag = "17"
        Me.btnTable17.Text = "Button17"
        Me.btnTable17.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Controls.Add(Me.btnTable16)
        Me.Panel6.Controls.Add(Me.btnTable15)
        Me.Panel6.Controls.Add(Me.btnTable14)
        Me.Panel6.Controls.Add(Me.btnTable13)
        Me.Panel6.Controls.Add(Me.btnTable12)
        Me.Panel6.Controls.Add(Me.btnTable11)
        Me.Panel6.Controls.Add(Me.btnTable10)
        Me.Panel6.Controls.Add(Me.btnTable9)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(165, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.Panel6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel6.Size = New System.Drawing.Size(165, 610)
        Me.Panel6.TabIndex = 23
        '
        'btnTable16
        '
        Me.btnTable16.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnTable16.AllowDrop = True
        Me.btnTable16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable16.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable16.ForeColor = System.Drawing.Color.Black
        Me.btnTable16.Location = New System.Drawing.Point(0, 483)
        Me.btnTable16.Name = "btnTable16"
        Me.btnTable16.Size = New System.Drawing.Size(150, 69)
        Me.btnTable16.TabIndex = 7
        Me.btnTable16.Tag = "16"
        Me.btnTable16.Text = "Button1"
        Me.btnTable16.UseVisualStyleBackColor = True
        '
        'btnTable15
        '
        Me.btnTable15.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnTable15.AllowDrop = True
        Me.btnTable15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable15.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable15.ForeColor = System.Drawing.Color.Black
        Me.btnTable15.Location = New System.Drawing.Point(0, 414)
        Me.btnTable15.Name = "btnTable15"
        Me.btnTable15.Size = New System.Drawing.Size(150, 69)
        Me.btnTable15.TabIndex = 6
        Me.btnTable15.Tag = "15"
        Me.btnTable15.Text = "Button2"
        Me.btnTable15.UseVisualStyleBackColor = True
        '
        'btnTable14
        '
        Me.btnTable14.AllowDrop = True
        Me.btnTable14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable14.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable14.ForeColor = System.Drawing.Color.Black
        Me.btnTable14.Location = New System.Drawing.Point(0, 345)
        Me.btnTable14.Name = "btnTable14"
        Me.btnTable14.Size = New System.Drawing.Size(150, 69)
        Me.btnTable14.TabIndex = 5
        Me.btnTable14.Tag = "14"
        Me.btnTable14.Text = "Button3"
        Me.btnTable14.UseVisualStyleBackColor = True
        '
        'btnTable13
        '
        Me.btnTable13.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.btnTable13.AllowDrop = True
        Me.btnTable13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable13.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable13.ForeColor = System.Drawing.Color.Black
        Me.btnTable13.Location = New System.Drawing.Point(0, 276)
        Me.btnTable13.Name = "btnTable13"
        Me.btnTable13.Size = New System.Drawing.Size(150, 69)
        Me.btnTable13.TabIndex = 4
        Me.btnTable13.Tag = "13"
        Me.btnTable13.Text = "Button4"
        Me.btnTable13.UseVisualStyleBackColor = True
        '
        'btnTable12
        '
        Me.btnTable12.AllowDrop = True
        Me.btnTable12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable12.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable12.ForeColor = System.Drawing.Color.Black
        Me.btnTable12.Location = New System.Drawing.Point(0, 207)
        Me.btnTable12.Name = "btnTable12"
        Me.btnTable12.Size = New System.Drawing.Size(150, 69)
        Me.btnTable12.TabIndex = 3
        Me.btnTable12.Tag = "12"
        Me.btnTable12.Text = "Button5"
        Me.btnTable12.UseVisualStyleBackColor = True
        '
        'btnTable11
        '
        Me.btnTable11.AllowDrop = True
        Me.btnTable11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable11.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable11.ForeColor = System.Drawing.Color.Black
        Me.btnTable11.Location = New System.Drawing.Point(0, 138)
        Me.btnTable11.Name = "btnTable11"
        Me.btnTable11.Size = New System.Drawing.Size(150, 69)
        Me.btnTable11.TabIndex = 2
        Me.btnTable11.Tag = "11"
        Me.btnTable11.Text = "Button6"
        Me.btnTable11.UseVisualStyleBackColor = True
        '
        'btnTable10
        '
        Me.btnTable10.AllowDrop = True
        Me.btnTable10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable10.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable10.ForeColor = System.Drawing.Color.Black
        Me.btnTable10.Location = New System.Drawing.Point(0, 69)
        Me.btnTable10.Name = "btnTable10"
        Me.btnTable10.Size = New System.Drawing.Size(150, 69)
        Me.btnTable10.TabIndex = 1
        Me.btnTable10.Tag = "10"
        Me.btnTable10.Text = "Button7"
        Me.btnTable10.UseVisualStyleBackColor = True
        '
        'btnTable9
        '
        Me.btnTable9.AllowDrop = True
        Me.btnTable9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable9.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable9.ForeColor = System.Drawing.Color.Black
        Me.btnTable9.Location = New System.Drawing.Point(0, 0)
        Me.btnTable9.Name = "btnTable9"
        Me.btnTable9.Size = New System.Drawing.Size(150, 69)
        Me.btnTable9.TabIndex = 0
        Me.btnTable9.Tag = "9"
        Me.btnTable9.Text = "Button8"
        Me.btnTable9.UseVisualStyleBackColor = True
        '
        'plItem3
        '
        Me.plItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plItem3.Controls.Add(Me.btnTable8)
        Me.plItem3.Controls.Add(Me.btnTable7)
        Me.plItem3.Controls.Add(Me.btnTable6)
        Me.plItem3.Controls.Add(Me.btnTable5)
        Me.plItem3.Controls.Add(Me.btnTable4)
        Me.plItem3.Controls.Add(Me.btnTable3)
        Me.plItem3.Controls.Add(Me.btnTable2)
        Me.plItem3.Controls.Add(Me.btnTable1)
        Me.plItem3.Dock = System.Windows.Forms.DockStyle.Left
        Me.plItem3.Location = New System.Drawing.Point(0, 0)
        Me.plItem3.Name = "plItem3"
        Me.plItem3.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.plItem3.Size = New System.Drawing.Size(165, 610)
        Me.plItem3.TabIndex = 22
        '
        'btnTable8
        '
        Me.btnTable8.AllowDrop = True
        Me.btnTable8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable8.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable8.ForeColor = System.Drawing.Color.Black
        Me.btnTable8.Location = New System.Drawing.Point(0, 483)
        Me.btnTable8.Name = "btnTable8"
        Me.btnTable8.Size = New System.Drawing.Size(150, 69)
        Me.btnTable8.TabIndex = 7
        Me.btnTable8.Tag = "8"
        Me.btnTable8.Text = "btnItem24"
        Me.btnTable8.UseVisualStyleBackColor = True
        '
        'btnTable7
        '
        Me.btnTable7.AllowDrop = True
        Me.btnTable7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable7.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable7.ForeColor = System.Drawing.Color.Black
        Me.btnTable7.Location = New System.Drawing.Point(0, 414)
        Me.btnTable7.Name = "btnTable7"
        Me.btnTable7.Size = New System.Drawing.Size(150, 69)
        Me.btnTable7.TabIndex = 6
        Me.btnTable7.Tag = "7"
        Me.btnTable7.Text = "btnItem23"
        Me.btnTable7.UseVisualStyleBackColor = True
        '
        'btnTable6
        '
        Me.btnTable6.AllowDrop = True
        Me.btnTable6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable6.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable6.ForeColor = System.Drawing.Color.Black
        Me.btnTable6.Location = New System.Drawing.Point(0, 345)
        Me.btnTable6.Name = "btnTable6"
        Me.btnTable6.Size = New System.Drawing.Size(150, 69)
        Me.btnTable6.TabIndex = 5
        Me.btnTable6.Tag = "6"
        Me.btnTable6.Text = "btnItem22"
        Me.btnTable6.UseVisualStyleBackColor = True
        '
        'btnTable5
        '
        Me.btnTable5.AllowDrop = True
        Me.btnTable5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable5.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable5.ForeColor = System.Drawing.Color.Black
        Me.btnTable5.Location = New System.Drawing.Point(0, 276)
        Me.btnTable5.Name = "btnTable5"
        Me.btnTable5.Size = New System.Drawing.Size(150, 69)
        Me.btnTable5.TabIndex = 4
        Me.btnTable5.Tag = "5"
        Me.btnTable5.Text = "btnItem21"
        Me.btnTable5.UseVisualStyleBackColor = True
        '
        'btnTable4
        '
        Me.btnTable4.AllowDrop = True
        Me.btnTable4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable4.ForeColor = System.Drawing.Color.Black
        Me.btnTable4.Location = New System.Drawing.Point(0, 207)
        Me.btnTable4.Name = "btnTable4"
        Me.btnTable4.Size = New System.Drawing.Size(150, 69)
        Me.btnTable4.TabIndex = 3
        Me.btnTable4.Tag = "4"
        Me.btnTable4.Text = "btnItem20"
        Me.btnTable4.UseVisualStyleBackColor = True
        '
        'btnTable3
        '
        Me.btnTable3.AllowDrop = True
        Me.btnTable3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable3.ForeColor = System.Drawing.Color.Black
        Me.btnTable3.Location = New System.Drawing.Point(0, 138)
        Me.btnTable3.Name = "btnTable3"
        Me.btnTable3.Size = New System.Drawing.Size(150, 69)
        Me.btnTable3.TabIndex = 2
        Me.btnTable3.Tag = "3"
        Me.btnTable3.Text = "btnItem19"
        Me.btnTable3.UseVisualStyleBackColor = True
        '
        'btnTable2
        '
        Me.btnTable2.AllowDrop = True
        Me.btnTable2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable2.ForeColor = System.Drawing.Color.Black
        Me.btnTable2.Location = New System.Drawing.Point(0, 69)
        Me.btnTable2.Name = "btnTable2"
        Me.btnTable2.Size = New System.Drawing.Size(150, 69)
        Me.btnTable2.TabIndex = 1
        Me.btnTable2.Tag = "2"
        Me.btnTable2.Text = "btnItem18"
        Me.btnTable2.UseVisualStyleBackColor = True
        '
        'btnTable1
        '
        Me.btnTable1.AllowDrop = True
        Me.btnTable1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnTable1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTable1.ForeColor = System.Drawing.Color.Black
        Me.btnTable1.Location = New System.Drawing.Point(0, 0)
        Me.btnTable1.Name = "btnTable1"
        Me.btnTable1.Size = New System.Drawing.Size(150, 69)
        Me.btnTable1.TabIndex = 0
        Me.btnTable1.Tag = "1"
        Me.btnTable1.Text = "btnItem17"
        Me.btnTable1.UseVisualStyleBackColor = True
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcPosSectionBindingSource
        '
        Me.AcPosSectionBindingSource.DataMember = "AcPosSection"
        Me.AcPosSectionBindingSource.DataSource = Me.FNBDataSet
        '
        'AcPosSectionTableAdapter
        '
        Me.AcPosSectionTableAdapter.ClearBeforeFill = True
        '
        'AcPosTableBindingSource
        '
        Me.AcPosTableBindingSource.DataMember = "AcPosTable"
        Me.AcPosTableBindingSource.DataSource = Me.FNBDataSet
        '
        'AcPosTableTableAdapter
        '
        Me.AcPosTableTableAdapter.ClearBeforeFill = True
        '
        'frmPositionTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1036, 780)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.plSection)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmPositionTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sections and Tables Maintenance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.plSection.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.plMainButton.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.plItem3.ResumeLayout(False)
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcPosSectionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcPosTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents plSection As System.Windows.Forms.Panel
    Friend WithEvents btnSection10 As System.Windows.Forms.Button
    Friend WithEvents btnSection9 As System.Windows.Forms.Button
    Friend WithEvents btnSection8 As System.Windows.Forms.Button
    Friend WithEvents btnSection7 As System.Windows.Forms.Button
    Friend WithEvents btnSection6 As System.Windows.Forms.Button
    Friend WithEvents btnSection5 As System.Windows.Forms.Button
    Friend WithEvents btnSection4 As System.Windows.Forms.Button
    Friend WithEvents btnSection3 As System.Windows.Forms.Button
    Friend WithEvents btnSection2 As System.Windows.Forms.Button
    Friend WithEvents btnSection1 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtTable As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents plMainButton As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnTable40 As System.Windows.Forms.Button
    Friend WithEvents btnTable39 As System.Windows.Forms.Button
    Friend WithEvents btnTable38 As System.Windows.Forms.Button
    Friend WithEvents btnTable37 As System.Windows.Forms.Button
    Friend WithEvents btnTable36 As System.Windows.Forms.Button
    Friend WithEvents btnTable35 As System.Windows.Forms.Button
    Friend WithEvents btnTable34 As System.Windows.Forms.Button
    Friend WithEvents btnTable33 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnTable32 As System.Windows.Forms.Button
    Friend WithEvents btnTable31 As System.Windows.Forms.Button
    Friend WithEvents btnTable30 As System.Windows.Forms.Button
    Friend WithEvents btnTable29 As System.Windows.Forms.Button
    Friend WithEvents btnTable28 As System.Windows.Forms.Button
    Friend WithEvents btnTable27 As System.Windows.Forms.Button
    Friend WithEvents btnTable26 As System.Windows.Forms.Button
    Friend WithEvents btnTable25 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnTable24 As System.Windows.Forms.Button
    Friend WithEvents btnTable23 As System.Windows.Forms.Button
    Friend WithEvents btnTable22 As System.Windows.Forms.Button
    Friend WithEvents btnTable21 As System.Windows.Forms.Button
    Friend WithEvents btnTable20 As System.Windows.Forms.Button
    Friend WithEvents btnTable19 As System.Windows.Forms.Button
    Friend WithEvents btnTable18 As System.Windows.Forms.Button
    Friend WithEvents btnTable17 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnTable16 As System.Windows.Forms.Button
    Friend WithEvents btnTable15 As System.Windows.Forms.Button
    Friend WithEvents btnTable14 As System.Windows.Forms.Button
    Friend WithEvents btnTable13 As System.Windows.Forms.Button
    Friend WithEvents btnTable12 As System.Windows.Forms.Button
    Friend WithEvents btnTable11 As System.Windows.Forms.Button
    Friend WithEvents btnTable10 As System.Windows.Forms.Button
    Friend WithEvents btnTable9 As System.Windows.Forms.Button
    Friend WithEvents plItem3 As System.Windows.Forms.Panel
    Friend WithEvents btnTable8 As System.Windows.Forms.Button
    Friend WithEvents btnTable7 As System.Windows.Forms.Button
    Friend WithEvents btnTable6 As System.Windows.Forms.Button
    Friend WithEvents btnTable5 As System.Windows.Forms.Button
    Friend WithEvents btnTable4 As System.Windows.Forms.Button
    Friend WithEvents btnTable3 As System.Windows.Forms.Button
    Friend WithEvents btnTable2 As System.Windows.Forms.Button
    Friend WithEvents btnTable1 As System.Windows.Forms.Button
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents AcPosSectionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcPosSectionTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcPosSectionTableAdapter
    Friend WithEvents AcPosTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcPosTableTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcPosTableTableAdapter
    Friend WithEvents btnSectionAdd As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents btnTableAdd As System.Windows.Forms.Button
    Friend WithEvents btnTableDelete As System.Windows.Forms.Button
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
End Class
