Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()

        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(3, 108)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 14)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Terminal :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(3, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 14)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(3, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Receipt#"
        '
        'plscrolltext
        '
        Me.plscrolltext.BackColor = System.Drawing.Color.Black
        Me.plscrolltext.Controls.Add(Me.ScrollingNews2)
        Me.plscrolltext.Dock = System.Windows.Forms.DockStyle.Top
        Me.plscrolltext.Location = New System.Drawing.Point(0, 0)
        Me.plscrolltext.Name = "plscrolltext"
        Me.plscrolltext.Size = New System.Drawing.Size(512, 21)
        Me.plscrolltext.TabIndex = 27
        '
        'ScrollingNews2
        '
        Me.ScrollingNews2.BackColor = System.Drawing.Color.Black
        Me.ScrollingNews2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ScrollingNews2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScrollingNews2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollingNews2.ForeColor = System.Drawing.Color.White
        Me.ScrollingNews2.Location = New System.Drawing.Point(0, 0)
        Me.ScrollingNews2.Name = "ScrollingNews2"
        Me.ScrollingNews2.Size = New System.Drawing.Size(512, 21)
        Me.ScrollingNews2.TabIndex = 0
        Me.ScrollingNews2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tw Cen MT Condensed Extra Bold", 9.0!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(428, 461)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(64, 64)
        Me.Button5.TabIndex = 40
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(358, 470)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 55)
        Me.Button4.TabIndex = 19
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TimerDisplay
        '
        Me.TimerDisplay.Interval = 60000
        '
        'StartTime
        '
        Me.StartTime.Interval = 20000
        '
        'taAcCSM
        '
        Me.AcCSMTableAdapter.ClearBeforeFill = True
        '
        'taAcCSD
        '
        Me.AcCSDTableAdapter.ClearBeforeFill = True
        '
        'bsAccsMStaffMeal
        '
        Me.BSAccsMStaffMeal.DataMember = "AcCSMStaffMeal"
        Me.BSAccsMStaffMeal.DataSource = Me.FNBDataSet
        '
        'taAcCSMStaffMeal
        '
        Me.AcCSMStaffMealTableAdapter.ClearBeforeFill = True
        '
        'bsAccsDStaffMeal
        '
        Me.BSAccsDStaffMeal.DataMember = "AcCSDStaffMeal"
        Me.BSAccsDStaffMeal.DataSource = Me.FNBDataSet
        '
        'taAcCSDStaffMeal
        '
        Me.AcCSDStaffMealTableAdapter.ClearBeforeFill = True
        '
        'plMainRight
        '
        Me.plMainRight.Controls.Add(Me.plMainButtonScan)
        Me.plMainRight.Controls.Add(Me.plscrolltext)
        Me.plMainRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.plMainRight.Location = New System.Drawing.Point(512, 80)
        Me.plMainRight.Name = "plMainRight"
        Me.plMainRight.Size = New System.Drawing.Size(512, 688)
        Me.plMainRight.TabIndex = 22
        '
        'plRight
        '
        Me.plRight.BackColor = System.Drawing.Color.Transparent
        Me.plRight.Controls.Add(Me.plGrid)
        Me.plRight.Controls.Add(Me.FlowLayoutPanel1)
        Me.plRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plRight.Location = New System.Drawing.Point(0, 80)
        Me.plRight.Name = "plRight"
        Me.plRight.Size = New System.Drawing.Size(512, 688)
        Me.plRight.TabIndex = 23
        '
        'plGrid
        '
        Me.plGrid.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.plGrid.Controls.Add(Me.pnlScanItemNAmount)
        Me.plGrid.Controls.Add(Me.plBarcode)
        Me.plGrid.Controls.Add(Me.plleftBottom)
        Me.plGrid.Controls.Add(Me.plGridSubtotal)
        Me.plGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plGrid.Location = New System.Drawing.Point(0, 0)
        Me.plGrid.Name = "plGrid"
        Me.plGrid.Size = New System.Drawing.Size(420, 688)
        Me.plGrid.TabIndex = 19
        '
        'pnlScanItemNAmount
        '
        Me.pnlScanItemNAmount.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlScanItemNAmount.Controls.Add(Me.pnlGridView)
        Me.pnlScanItemNAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlScanItemNAmount.Location = New System.Drawing.Point(0, 154)
        Me.pnlScanItemNAmount.Name = "pnlScanItemNAmount"
        Me.pnlScanItemNAmount.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlScanItemNAmount.Size = New System.Drawing.Size(420, 433)
        Me.pnlScanItemNAmount.TabIndex = 38
        '
        'pnlGridView
        '
        Me.pnlGridView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlGridView.Controls.Add(Me.dgDetail)
        Me.pnlGridView.Controls.Add(Me.pnlPayInfo)
        Me.pnlGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGridView.Location = New System.Drawing.Point(10, 10)
        Me.pnlGridView.Name = "pnlGridView"
        Me.pnlGridView.Size = New System.Drawing.Size(400, 413)
        Me.pnlGridView.TabIndex = 38
        '
        'dgDetail
        '
        Me.dgDetail.ContextMenuStrip = Me.cmsGrid
        Me.dgDetail.DataSource = Me.BSAccsD
        Me.dgDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDetail.Location = New System.Drawing.Point(0, 0)
        Me.dgDetail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.dgDetail.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dgDetail.MainView = Me.AdvBandedGridView1
        Me.dgDetail.Name = "dgDetail"
        Me.dgDetail.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkType, Me.chkTradeIn, Me.txtNotes, Me.btnDelete})
        Me.dgDetail.Size = New System.Drawing.Size(400, 279)
        Me.dgDetail.TabIndex = 24
        Me.dgDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'cmsGrid
        '
        Me.cmsGrid.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmsGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveLayoutToolStripMenuItem, Me.RestoreDefaultLayoutToolStripMenuItem})
        Me.cmsGrid.Name = "cmsGrid"
        Me.cmsGrid.Size = New System.Drawing.Size(194, 48)
        '
        'SaveLayoutToolStripMenuItem
        '
        Me.SaveLayoutToolStripMenuItem.Name = "SaveLayoutToolStripMenuItem"
        Me.SaveLayoutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SaveLayoutToolStripMenuItem.Text = "Save Layout"
        '
        'RestoreDefaultLayoutToolStripMenuItem
        '
        Me.RestoreDefaultLayoutToolStripMenuItem.Name = "RestoreDefaultLayoutToolStripMenuItem"
        Me.RestoreDefaultLayoutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RestoreDefaultLayoutToolStripMenuItem.Text = "Restore Default Layout"
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Appearance.BandPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.BandPanel.BorderColor = System.Drawing.Color.Transparent
        Me.AdvBandedGridView1.Appearance.BandPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.BandPanel.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.BandPanel.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.BandPanel.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.BandPanelBackground.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.BandPanelBackground.BorderColor = System.Drawing.Color.Transparent
        Me.AdvBandedGridView1.Appearance.BandPanelBackground.ForeColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.BandPanelBackground.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.BandPanelBackground.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.BandPanelBackground.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.AdvBandedGridView1.Appearance.Empty.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.AdvBandedGridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.AdvBandedGridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.FocusedCell.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AdvBandedGridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AdvBandedGridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AdvBandedGridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.GroupRow.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.AdvBandedGridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.HeaderPanelBackground.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.HeaderPanelBackground.ForeColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.HeaderPanelBackground.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.HeaderPanelBackground.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.AdvBandedGridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.AdvBandedGridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.Preview.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.Preview.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.AdvBandedGridView1.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.AdvBandedGridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.Row.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.Row.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.Row.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.AdvBandedGridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.AdvBandedGridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.AdvBandedGridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.AdvBandedGridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand2, Me.GridBand1, Me.gridBand3})
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colDelete, Me.colPriceWGST, Me.colRecNo, Me.colStockID, Me.colBarCode, Me.colPrice, Me.colDiscount, Me.colUomQty, Me.colItemAmount, Me.colNotes, Me.colItemTotal, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colUOM, Me.colMinimumPrice, Me.colSmCode, Me.colReason, Me.colVoidReason, Me.colIsTradeIn, Me.colType, Me.colDiscountWGST, Me.colItemTotalWGST, Me.colfGSTAmt, Me.colStockDescription, Me.colStockDescription1, Me.colAcGstTaxCode, Me.GridColumn1, Me.colDiscPercent, Me.colZ001, Me.colZ001DiscPerQty, Me.colZ001PromoPrice, Me.colZ002, Me.colZ002DiscPerQty, Me.colZ002PromoPrice, Me.colZ003, Me.colZ003BuyID, Me.colZ003DiscPerQty, Me.colZ003PromoPrice, Me.colZ003GetID, Me.colZ003PromoQty, Me.colZ004, Me.colZ004FixDiscAmt, Me.colZ004HighestPromoPrice, Me.colZ004PromoQty, Me.colZ004Tier, Me.colZ004TierPromoPrice, Me.colZ004TierDiscPerQty, Me.colZ004TierPromoQty, Me.colZ005, Me.colZ005BuyID, Me.colZ005DiscPerQty, Me.colZ005GetID, Me.colZ005PromoPrice, Me.colZ005PromoQty, Me.colZ006, Me.colZ006BuyID, Me.colZ006GetID, Me.colZ006PromoQty})
        Me.AdvBandedGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(189, 332, 268, 223)
        Me.AdvBandedGridView1.DetailHeight = 284
        Me.AdvBandedGridView1.FixedLineWidth = 1
        Me.AdvBandedGridView1.GridControl = Me.dgDetail
        Me.AdvBandedGridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ItemTotal", Me.colItemTotal, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UomQty", Me.colUomQty, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Discount", Me.colDiscount, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Min, "ItemAmount", Me.colItemAmount, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "BarCode", Me.colRecNo, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DiscountWOGST", Me.colDiscountWGST, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ItemTotalWGST", Me.colItemTotalWGST, "")})
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsCustomization.AllowBandResizing = False
        Me.AdvBandedGridView1.OptionsCustomization.AllowChangeBandParent = True
        Me.AdvBandedGridView1.OptionsCustomization.AllowColumnMoving = False
        Me.AdvBandedGridView1.OptionsCustomization.AllowColumnResizing = False
        Me.AdvBandedGridView1.OptionsCustomization.AllowFilter = False
        Me.AdvBandedGridView1.OptionsCustomization.AllowGroup = False
        Me.AdvBandedGridView1.OptionsCustomization.AllowQuickHideColumns = False
        Me.AdvBandedGridView1.OptionsCustomization.AllowSort = False
        Me.AdvBandedGridView1.OptionsCustomization.ShowBandsInCustomizationForm = False
        Me.AdvBandedGridView1.OptionsView.ColumnAutoWidth = True
        Me.AdvBandedGridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.AdvBandedGridView1.OptionsView.EnableAppearanceOddRow = True
        Me.AdvBandedGridView1.OptionsView.ShowBands = False
        Me.AdvBandedGridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedRow
        Me.AdvBandedGridView1.OptionsView.ShowFooter = True
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView1.OptionsView.ShowIndicator = False
        Me.AdvBandedGridView1.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'gridBand2
        '
        Me.gridBand2.Columns.Add(Me.colDelete)
        Me.gridBand2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.OptionsBand.AllowMove = False
        Me.gridBand2.OptionsBand.AllowSize = False
        Me.gridBand2.OptionsBand.FixedWidth = True
        Me.gridBand2.VisibleIndex = 0
        Me.gridBand2.Width = 47
        '
        'colDelete
        '
        Me.colDelete.AppearanceHeader.BackColor = System.Drawing.Color.White
        Me.colDelete.AppearanceHeader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.colDelete.AppearanceHeader.Options.UseBackColor = True
        Me.colDelete.AppearanceHeader.Options.UseForeColor = True
        Me.colDelete.AppearanceHeader.Options.UseTextOptions = True
        Me.colDelete.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDelete.AutoFillDown = True
        Me.colDelete.Caption = "Del."
        Me.colDelete.ColumnEdit = Me.btnDelete
        Me.colDelete.FieldName = "colDelete"
        Me.colDelete.Name = "colDelete"
        Me.colDelete.OptionsColumn.AllowShowHide = False
        Me.colDelete.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.colDelete.Visible = True
        Me.colDelete.Width = 47
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.AutoHeight = False
        Me.btnDelete.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions1.Image = My.Resources.Resources.icons8_delete_24_grey
        Me.btnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.btnDelete.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridBand1
        '
        Me.GridBand1.Columns.Add(Me.colBarCode)
        Me.GridBand1.Columns.Add(Me.colStockID)
        Me.GridBand1.Columns.Add(Me.colNotes)
        Me.GridBand1.Columns.Add(Me.colCreateBy)
        Me.GridBand1.Columns.Add(Me.colRecNo)
        Me.GridBand1.Columns.Add(Me.colItemAmount)
        Me.GridBand1.Columns.Add(Me.colCreateDate)
        Me.GridBand1.Columns.Add(Me.colEditBy)
        Me.GridBand1.Columns.Add(Me.colEditDate)
        Me.GridBand1.Columns.Add(Me.colUOM)
        Me.GridBand1.Columns.Add(Me.colMinimumPrice)
        Me.GridBand1.Columns.Add(Me.colSmCode)
        Me.GridBand1.Columns.Add(Me.colReason)
        Me.GridBand1.Columns.Add(Me.colVoidReason)
        Me.GridBand1.Columns.Add(Me.colIsTradeIn)
        Me.GridBand1.Columns.Add(Me.colType)
        Me.GridBand1.Columns.Add(Me.colDiscountWGST)
        Me.GridBand1.Columns.Add(Me.colItemTotalWGST)
        Me.GridBand1.Columns.Add(Me.colfGSTAmt)
        Me.GridBand1.Columns.Add(Me.colStockDescription)
        Me.GridBand1.Columns.Add(Me.colStockDescription1)
        Me.GridBand1.Columns.Add(Me.colAcGstTaxCode)
        Me.GridBand1.Columns.Add(Me.colDiscPercent)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.AllowMove = False
        Me.GridBand1.OptionsBand.AllowSize = False
        Me.GridBand1.VisibleIndex = 1
        Me.GridBand1.Width = 175
        '
        'colBarCode
        '
        Me.colBarCode.AppearanceCell.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.colBarCode.AppearanceCell.Options.UseFont = True
        Me.colBarCode.AppearanceHeader.BackColor = System.Drawing.Color.White
        Me.colBarCode.AppearanceHeader.Options.UseBackColor = True
        Me.colBarCode.AutoFillDown = True
        Me.colBarCode.Caption = "Barcode"
        Me.colBarCode.CustomizationCaption = "Barcode"
        Me.colBarCode.FieldName = "BarCode"
        Me.colBarCode.MinWidth = 15
        Me.colBarCode.Name = "colBarCode"
        Me.colBarCode.OptionsColumn.AllowEdit = False
        Me.colBarCode.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colBarCode.Visible = True
        Me.colBarCode.Width = 175
        '
        'colStockID
        '
        Me.colStockID.AutoFillDown = True
        Me.colStockID.FieldName = "StockID"
        Me.colStockID.MinWidth = 15
        Me.colStockID.Name = "colStockID"
        Me.colStockID.OptionsColumn.AllowEdit = False
        Me.colStockID.Width = 83
        '
        'colNotes
        '
        Me.colNotes.AppearanceCell.Options.UseFont = True
        Me.colNotes.AppearanceHeader.BackColor = System.Drawing.Color.White
        Me.colNotes.AppearanceHeader.Options.UseBackColor = True
        Me.colNotes.AutoFillDown = True
        Me.colNotes.Caption = "Description"
        Me.colNotes.ColumnEdit = Me.txtNotes
        Me.colNotes.CustomizationCaption = "Description"
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.MinWidth = 15
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        Me.colNotes.RowIndex = 1
        Me.colNotes.Visible = True
        Me.colNotes.Width = 175
        '
        'txtNotes
        '
        Me.txtNotes.AppearanceFocused.Options.UseTextOptions = True
        Me.txtNotes.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Show
        Me.txtNotes.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtNotes.Name = "txtNotes"
        '
        'colCreateBy
        '
        Me.colCreateBy.AutoFillDown = True
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.MinWidth = 15
        Me.colCreateBy.Name = "colCreateBy"
        Me.colCreateBy.OptionsColumn.AllowEdit = False
        Me.colCreateBy.RowIndex = 2
        Me.colCreateBy.Width = 65
        '
        'colRecNo
        '
        Me.colRecNo.AutoFillDown = True
        Me.colRecNo.Caption = "No"
        Me.colRecNo.CustomizationCaption = "No"
        Me.colRecNo.FieldName = "RecNo"
        Me.colRecNo.MinWidth = 15
        Me.colRecNo.Name = "colRecNo"
        Me.colRecNo.OptionsColumn.AllowEdit = False
        Me.colRecNo.RowIndex = 3
        Me.colRecNo.Width = 24
        '
        'colItemAmount
        '
        Me.colItemAmount.AutoFillDown = True
        Me.colItemAmount.DisplayFormat.FormatString = "0.00"
        Me.colItemAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colItemAmount.FieldName = "ItemAmount"
        Me.colItemAmount.MinWidth = 15
        Me.colItemAmount.Name = "colItemAmount"
        Me.colItemAmount.OptionsColumn.AllowEdit = False
        Me.colItemAmount.RowIndex = 3
        Me.colItemAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colItemAmount.Width = 84
        '
        'colCreateDate
        '
        Me.colCreateDate.AutoFillDown = True
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.MinWidth = 15
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.OptionsColumn.AllowEdit = False
        Me.colCreateDate.RowIndex = 3
        Me.colCreateDate.Width = 78
        '
        'colEditBy
        '
        Me.colEditBy.AutoFillDown = True
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.MinWidth = 15
        Me.colEditBy.Name = "colEditBy"
        Me.colEditBy.OptionsColumn.AllowEdit = False
        Me.colEditBy.RowIndex = 3
        Me.colEditBy.Width = 48
        '
        'colEditDate
        '
        Me.colEditDate.AutoFillDown = True
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.MinWidth = 15
        Me.colEditDate.Name = "colEditDate"
        Me.colEditDate.OptionsColumn.AllowEdit = False
        Me.colEditDate.RowIndex = 3
        Me.colEditDate.Width = 61
        '
        'colUOM
        '
        Me.colUOM.AutoFillDown = True
        Me.colUOM.FieldName = "UOM"
        Me.colUOM.MinWidth = 15
        Me.colUOM.Name = "colUOM"
        Me.colUOM.OptionsColumn.AllowEdit = False
        Me.colUOM.RowIndex = 3
        Me.colUOM.Width = 37
        '
        'colMinimumPrice
        '
        Me.colMinimumPrice.AutoFillDown = True
        Me.colMinimumPrice.FieldName = "MinimumPrice"
        Me.colMinimumPrice.MinWidth = 15
        Me.colMinimumPrice.Name = "colMinimumPrice"
        Me.colMinimumPrice.OptionsColumn.AllowEdit = False
        Me.colMinimumPrice.RowIndex = 3
        Me.colMinimumPrice.Width = 94
        '
        'colSmCode
        '
        Me.colSmCode.AutoFillDown = True
        Me.colSmCode.Caption = "Sales Person code"
        Me.colSmCode.CustomizationCaption = "Sales Person Code"
        Me.colSmCode.FieldName = "SmCode"
        Me.colSmCode.MinWidth = 15
        Me.colSmCode.Name = "colSmCode"
        Me.colSmCode.OptionsColumn.AllowEdit = False
        Me.colSmCode.RowIndex = 3
        Me.colSmCode.Width = 115
        '
        'colReason
        '
        Me.colReason.AutoFillDown = True
        Me.colReason.Caption = "Discount Reason"
        Me.colReason.CustomizationCaption = "Discount Reason"
        Me.colReason.FieldName = "Reason"
        Me.colReason.MinWidth = 15
        Me.colReason.Name = "colReason"
        Me.colReason.OptionsColumn.AllowEdit = False
        Me.colReason.RowIndex = 2
        Me.colReason.Width = 104
        '
        'colVoidReason
        '
        Me.colVoidReason.AutoFillDown = True
        Me.colVoidReason.FieldName = "VoidReason"
        Me.colVoidReason.MinWidth = 15
        Me.colVoidReason.Name = "colVoidReason"
        Me.colVoidReason.OptionsColumn.AllowEdit = False
        Me.colVoidReason.RowIndex = 3
        '
        'colIsTradeIn
        '
        Me.colIsTradeIn.AutoFillDown = True
        Me.colIsTradeIn.FieldName = "IsTradeIn"
        Me.colIsTradeIn.MinWidth = 15
        Me.colIsTradeIn.Name = "colIsTradeIn"
        Me.colIsTradeIn.OptionsColumn.AllowEdit = False
        Me.colIsTradeIn.Width = 90
        '
        'colType
        '
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        '
        'colDiscountWGST
        '
        Me.colDiscountWGST.AutoFillDown = True
        Me.colDiscountWGST.DisplayFormat.FormatString = "0.00"
        Me.colDiscountWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscountWGST.FieldName = "DiscountWOGST"
        Me.colDiscountWGST.MinWidth = 15
        Me.colDiscountWGST.Name = "colDiscountWGST"
        Me.colDiscountWGST.OptionsColumn.AllowEdit = False
        Me.colDiscountWGST.RowIndex = 3
        Me.colDiscountWGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colDiscountWGST.Width = 120
        '
        'colItemTotalWGST
        '
        Me.colItemTotalWGST.AutoFillDown = True
        Me.colItemTotalWGST.DisplayFormat.FormatString = "0.00"
        Me.colItemTotalWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colItemTotalWGST.FieldName = "ItemTotalWGST"
        Me.colItemTotalWGST.MinWidth = 15
        Me.colItemTotalWGST.Name = "colItemTotalWGST"
        Me.colItemTotalWGST.OptionsColumn.AllowEdit = False
        Me.colItemTotalWGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "", "{0:n2}")})
        Me.colItemTotalWGST.Width = 108
        '
        'colfGSTAmt
        '
        Me.colfGSTAmt.AutoFillDown = True
        Me.colfGSTAmt.FieldName = "fGSTAmt"
        Me.colfGSTAmt.Name = "colfGSTAmt"
        '
        'colStockDescription
        '
        Me.colStockDescription.AutoFillDown = True
        Me.colStockDescription.FieldName = "StockDescription"
        Me.colStockDescription.Name = "colStockDescription"
        '
        'colStockDescription1
        '
        Me.colStockDescription1.AutoFillDown = True
        Me.colStockDescription1.FieldName = "StockDescription1"
        Me.colStockDescription1.Name = "colStockDescription1"
        '
        'colAcGstTaxCode
        '
        Me.colAcGstTaxCode.FieldName = "AcGstTaxCode"
        Me.colAcGstTaxCode.Name = "colAcGstTaxCode"
        '
        'colDiscPercent
        '
        Me.colDiscPercent.FieldName = "DiscPercent"
        Me.colDiscPercent.Name = "colDiscPercent"
        '
        'GridColumn1
        '
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colZ001
        '
        Me.colZ001.Name = "colZ001"
        '
        'colZ001DiscPerQty
        '
        Me.colZ001DiscPerQty.Name = "colZ001DiscPerQty"
        '
        'colZ001PromoPrice
        '
        Me.colZ001PromoPrice.Name = "colZ001PromoPrice"
        '
        'colZ002
        '
        Me.colZ002.Name = "colZ002"
        '
        'colZ002DiscPerQty
        '
        Me.colZ002DiscPerQty.Name = "colZ002DiscPerQty"
        '
        'colZ002PromoPrice
        '
        Me.colZ002PromoPrice.Name = "colZ002PromoPrice"
        '
        'colZ003
        '
        Me.colZ003.Name = "colZ003"
        '
        'colZ003BuyID
        '
        Me.colZ003BuyID.Name = "colZ003BuyID"
        '
        'colZ003DiscPerQty
        '
        Me.colZ003DiscPerQty.Name = "colZ003DiscPerQty"
        '
        'colZ003PromoPrice
        '
        Me.colZ003PromoPrice.Name = "colZ003PromoPrice"
        '
        'colZ003GetID
        '
        Me.colZ003GetID.Name = "colZ003GetID"
        '
        'colZ003PromoQty
        '
        Me.colZ003PromoQty.Name = "colZ003PromoQty"
        '
        'colZ004
        '
        Me.colZ004.Name = "colZ004"
        '
        'colZ004FixDiscAmt
        '
        Me.colZ004FixDiscAmt.Name = "colZ004FixDiscAmt"
        '
        'colZ004HighestPromoPrice
        '
        Me.colZ004HighestPromoPrice.Name = "colZ004HighestPromoPrice"
        '
        'colZ004PromoQty
        '
        Me.colZ004PromoQty.Name = "colZ004PromoQty"
        '
        'colZ004Tier
        '
        Me.colZ004Tier.Name = "colZ004Tier"
        '
        'colZ004TierPromoPrice
        '
        Me.colZ004TierPromoPrice.Name = "colZ004TierPromoPrice"
        '
        'colZ004TierDiscPerQty
        '
        Me.colZ004TierDiscPerQty.Name = "colZ004TierDiscPerQty"
        '
        'colZ004TierPromoQty
        '
        Me.colZ004TierPromoQty.Name = "colZ004TierPromoQty"
        '
        'colZ005
        '
        Me.colZ005.Name = "colZ005"
        '
        'colZ005BuyID
        '
        Me.colZ005BuyID.Name = "colZ005BuyID"
        '
        'colZ005DiscPerQty
        '
        Me.colZ005DiscPerQty.Name = "colZ005DiscPerQty"
        '
        'colZ005GetID
        '
        Me.colZ005GetID.Name = "colZ005GetID"
        '
        'colZ005PromoPrice
        '
        Me.colZ005PromoPrice.Name = "colZ005PromoPrice"
        '
        'colZ005PromoQty
        '
        Me.colZ005PromoQty.Name = "colZ005PromoQty"
        '
        'colZ006
        '
        Me.colZ006.Name = "colZ006"
        '
        'colZ006BuyID
        '
        Me.colZ006BuyID.Name = "colZ006BuyID"
        '
        'colZ006GetID
        '
        Me.colZ006GetID.Name = "colZ006GetID"
        '
        'colZ006PromoQty
        '
        Me.colZ006PromoQty.Name = "colZ006PromoQty"
    End Sub
End Class
