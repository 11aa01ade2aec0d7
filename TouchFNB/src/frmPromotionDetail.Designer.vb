<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPromotionDetail
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPromotionDetail))
        Me.grdKiosk = New DevExpress.XtraGrid.GridControl()
        Me.gvKiosk = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Memo = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.lblkiosk = New System.Windows.Forms.Label()
        CType(Me.grdKiosk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvKiosk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdKiosk
        '
        resources.ApplyResources(Me.grdKiosk, "grdKiosk")
        '
        '
        '
        Me.grdKiosk.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("grdKiosk.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.grdKiosk.EmbeddedNavigator.TextLocation = CType(resources.GetObject("grdKiosk.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.grdKiosk.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("grdKiosk.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.grdKiosk.MainView = Me.gvKiosk
        Me.grdKiosk.Name = "grdKiosk"
        Me.grdKiosk.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.Memo})
        Me.grdKiosk.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvKiosk})
        '
        'gvKiosk
        '
        Me.gvKiosk.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButton.BackColor2 = CType(resources.GetObject("gvKiosk.Appearance.ColumnFilterButton.BackColor2"), System.Drawing.Color)
        Me.gvKiosk.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.ColumnFilterButton.GradientMode = CType(resources.GetObject("gvKiosk.Appearance.ColumnFilterButton.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvKiosk.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvKiosk.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.BackColor2 = CType(resources.GetObject("gvKiosk.Appearance.ColumnFilterButtonActive.BackColor2"), System.Drawing.Color)
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.GradientMode = CType(resources.GetObject("gvKiosk.Appearance.ColumnFilterButtonActive.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvKiosk.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.Empty.Options.UseBackColor = True
        Me.gvKiosk.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FilterCloseButton.BackColor2 = CType(resources.GetObject("gvKiosk.Appearance.FilterCloseButton.BackColor2"), System.Drawing.Color)
        Me.gvKiosk.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FilterCloseButton.GradientMode = CType(resources.GetObject("gvKiosk.Appearance.FilterCloseButton.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvKiosk.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvKiosk.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvKiosk.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvKiosk.Appearance.FocusedCell.Font = CType(resources.GetObject("gvKiosk.Appearance.FocusedCell.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FocusedCell.Options.UseFont = True
        Me.gvKiosk.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvKiosk.Appearance.FocusedRow.Font = CType(resources.GetObject("gvKiosk.Appearance.FocusedRow.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FocusedRow.Options.UseFont = True
        Me.gvKiosk.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FooterPanel.BackColor2 = CType(resources.GetObject("gvKiosk.Appearance.FooterPanel.BackColor2"), System.Drawing.Color)
        Me.gvKiosk.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FooterPanel.GradientMode = CType(resources.GetObject("gvKiosk.Appearance.FooterPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvKiosk.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvKiosk.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvKiosk.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.GroupRow.Font = CType(resources.GetObject("gvKiosk.Appearance.GroupRow.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupRow.Options.UseFont = True
        Me.gvKiosk.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvKiosk.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvKiosk.Appearance.HeaderPanel.Font = CType(resources.GetObject("gvKiosk.Appearance.HeaderPanel.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvKiosk.Appearance.HeaderPanel.GradientMode = CType(resources.GetObject("gvKiosk.Appearance.HeaderPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvKiosk.Appearance.HideSelectionRow.Font = CType(resources.GetObject("gvKiosk.Appearance.HideSelectionRow.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvKiosk.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvKiosk.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvKiosk.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.OddRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.OddRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvKiosk.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvKiosk.Appearance.Preview.Options.UseBackColor = True
        Me.gvKiosk.Appearance.Preview.Options.UseForeColor = True
        Me.gvKiosk.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.Row.Font = CType(resources.GetObject("gvKiosk.Appearance.Row.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.Row.Options.UseBackColor = True
        Me.gvKiosk.Appearance.Row.Options.UseFont = True
        Me.gvKiosk.Appearance.Row.Options.UseForeColor = True
        Me.gvKiosk.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvKiosk.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvKiosk.Appearance.SelectedRow.Font = CType(resources.GetObject("gvKiosk.Appearance.SelectedRow.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.SelectedRow.Options.UseFont = True
        Me.gvKiosk.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvKiosk.Appearance.VertLine.Options.UseBackColor = True
        Me.gvKiosk.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.gvKiosk.GridControl = Me.grdKiosk
        Me.gvKiosk.Name = "gvKiosk"
        Me.gvKiosk.OptionsBehavior.AutoSelectAllInEditor = False
        Me.gvKiosk.OptionsBehavior.Editable = False
        Me.gvKiosk.OptionsCustomization.AllowColumnMoving = False
        Me.gvKiosk.OptionsCustomization.AllowFilter = False
        Me.gvKiosk.OptionsCustomization.AllowGroup = False
        Me.gvKiosk.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvKiosk.OptionsCustomization.AllowSort = False
        Me.gvKiosk.OptionsMenu.EnableColumnMenu = False
        Me.gvKiosk.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvKiosk.OptionsSelection.MultiSelect = True
        Me.gvKiosk.OptionsView.RowAutoHeight = True
        Me.gvKiosk.OptionsView.ShowGroupPanel = False
        Me.gvKiosk.PaintStyleName = "WindowsXP"
        Me.gvKiosk.RowHeight = 50
        '
        'GridColumn1
        '
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.ColumnEdit = Me.Memo
        Me.GridColumn1.FieldName = "ItemNo"
        Me.GridColumn1.MinWidth = 21
        Me.GridColumn1.Name = "GridColumn1"
        '
        'Memo
        '
        Me.Memo.Name = "Memo"
        '
        'GridColumn2
        '
        resources.ApplyResources(Me.GridColumn2, "GridColumn2")
        Me.GridColumn2.ColumnEdit = Me.Memo
        Me.GridColumn2.FieldName = "AcStockID"
        Me.GridColumn2.MinWidth = 21
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        resources.ApplyResources(Me.GridColumn3, "GridColumn3")
        Me.GridColumn3.ColumnEdit = Me.Memo
        Me.GridColumn3.FieldName = "Notes"
        Me.GridColumn3.MinWidth = 21
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        resources.ApplyResources(Me.GridColumn4, "GridColumn4")
        Me.GridColumn4.ColumnEdit = Me.Memo
        Me.GridColumn4.FieldName = "PromoTitle"
        Me.GridColumn4.MinWidth = 21
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        resources.ApplyResources(Me.GridColumn5, "GridColumn5")
        Me.GridColumn5.ColumnEdit = Me.Memo
        Me.GridColumn5.FieldName = "PromotionPlanID"
        Me.GridColumn5.MinWidth = 21
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        resources.ApplyResources(Me.GridColumn6, "GridColumn6")
        Me.GridColumn6.ColumnEdit = Me.Memo
        Me.GridColumn6.FieldName = "PromotionSchID"
        Me.GridColumn6.MinWidth = 21
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        resources.ApplyResources(Me.GridColumn7, "GridColumn7")
        Me.GridColumn7.FieldName = "DiscountValue"
        Me.GridColumn7.MinWidth = 21
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        resources.ApplyResources(Me.GridColumn8, "GridColumn8")
        Me.GridColumn8.ColumnEdit = Me.Memo
        Me.GridColumn8.FieldName = "AcPromotionSettingID"
        Me.GridColumn8.MinWidth = 21
        Me.GridColumn8.Name = "GridColumn8"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.ToolStripMain)
        Me.Panel2.Controls.Add(Me.lblkiosk)
        Me.Panel2.Name = "Panel2"
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.ToolStripMain, "ToolStripMain")
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.btnKeyboard, Me.btnSave})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.Stretch = True
        '
        'btnExit
        '
        Me.btnExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExit.Image = My.Resources.Resources.iconclose
        resources.ApplyResources(Me.btnExit, "btnExit")
        Me.btnExit.Margin = New System.Windows.Forms.Padding(20, 1, 10, 2)
        Me.btnExit.Name = "btnExit"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = My.Resources.Resources.icon_keyboard_white
        resources.ApplyResources(Me.btnKeyboard, "btnKeyboard")
        Me.btnKeyboard.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.btnKeyboard.Name = "btnKeyboard"
        '
        'btnSave
        '
        Me.btnSave.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        '
        'lblkiosk
        '
        resources.ApplyResources(Me.lblkiosk, "lblkiosk")
        Me.lblkiosk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblkiosk.ForeColor = System.Drawing.Color.White
        Me.lblkiosk.Name = "lblkiosk"
        '
        'frmPromotionDetail
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Stretch
        Me.BackgroundImageStore = My.Resources.Resources.Xp_Blue
        Me.Controls.Add(Me.grdKiosk)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPromotionDetail"
        CType(Me.grdKiosk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvKiosk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdKiosk As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvKiosk As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ToolStripMain As ToolStrip
    Friend WithEvents btnExit As ToolStripButton
    Friend WithEvents btnKeyboard As ToolStripButton
    Friend WithEvents lblkiosk As Label
    Friend WithEvents btnSave As ToolStripButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Memo As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
End Class
