<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPromotionAvailableDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPromotionAvailableDetail))
        Me.grdBuyItems = New DevExpress.XtraGrid.GridControl()
        Me.gvBuyItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Memo = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.lblkiosk = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdGetItems = New DevExpress.XtraGrid.GridControl()
        Me.gvGetItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Memo2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.grdBuyItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBuyItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdGetItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGetItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdBuyItems
        '
        resources.ApplyResources(Me.grdBuyItems, "grdBuyItems")
        Me.grdBuyItems.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("grdBuyItems.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.grdBuyItems.EmbeddedNavigator.TextLocation = CType(resources.GetObject("grdBuyItems.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.grdBuyItems.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("grdBuyItems.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.grdBuyItems.MainView = Me.gvBuyItems
        Me.grdBuyItems.Name = "grdBuyItems"
        Me.grdBuyItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.Memo})
        Me.grdBuyItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBuyItems})
        '
        'gvBuyItems
        '
        Me.gvBuyItems.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvBuyItems.Appearance.ColumnFilterButton.BackColor2 = CType(resources.GetObject("gvBuyItems.Appearance.ColumnFilterButton.BackColor2"), System.Drawing.Color)
        Me.gvBuyItems.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvBuyItems.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.ColumnFilterButton.GradientMode = CType(resources.GetObject("gvBuyItems.Appearance.ColumnFilterButton.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvBuyItems.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvBuyItems.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.BackColor2 = CType(resources.GetObject("gvBuyItems.Appearance.ColumnFilterButtonActive.BackColor2"), System.Drawing.Color)
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.GradientMode = CType(resources.GetObject("gvBuyItems.Appearance.ColumnFilterButtonActive.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvBuyItems.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvBuyItems.Appearance.Empty.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvBuyItems.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvBuyItems.Appearance.FilterCloseButton.BackColor2 = CType(resources.GetObject("gvBuyItems.Appearance.FilterCloseButton.BackColor2"), System.Drawing.Color)
        Me.gvBuyItems.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvBuyItems.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.FilterCloseButton.GradientMode = CType(resources.GetObject("gvBuyItems.Appearance.FilterCloseButton.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvBuyItems.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvBuyItems.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvBuyItems.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.gvBuyItems.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvBuyItems.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvBuyItems.Appearance.FocusedCell.Font = CType(resources.GetObject("gvBuyItems.Appearance.FocusedCell.Font"), System.Drawing.Font)
        Me.gvBuyItems.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.FocusedCell.Options.UseFont = True
        Me.gvBuyItems.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvBuyItems.Appearance.FocusedRow.Font = CType(resources.GetObject("gvBuyItems.Appearance.FocusedRow.Font"), System.Drawing.Font)
        Me.gvBuyItems.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.FocusedRow.Options.UseFont = True
        Me.gvBuyItems.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvBuyItems.Appearance.FooterPanel.BackColor2 = CType(resources.GetObject("gvBuyItems.Appearance.FooterPanel.BackColor2"), System.Drawing.Color)
        Me.gvBuyItems.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvBuyItems.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.FooterPanel.GradientMode = CType(resources.GetObject("gvBuyItems.Appearance.FooterPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvBuyItems.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvBuyItems.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvBuyItems.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvBuyItems.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvBuyItems.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvBuyItems.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvBuyItems.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvBuyItems.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvBuyItems.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvBuyItems.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.gvBuyItems.Appearance.GroupRow.Font = CType(resources.GetObject("gvBuyItems.Appearance.GroupRow.Font"), System.Drawing.Font)
        Me.gvBuyItems.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.GroupRow.Options.UseFont = True
        Me.gvBuyItems.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvBuyItems.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvBuyItems.Appearance.HeaderPanel.Font = CType(resources.GetObject("gvBuyItems.Appearance.HeaderPanel.Font"), System.Drawing.Font)
        Me.gvBuyItems.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvBuyItems.Appearance.HeaderPanel.GradientMode = CType(resources.GetObject("gvBuyItems.Appearance.HeaderPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvBuyItems.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvBuyItems.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvBuyItems.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvBuyItems.Appearance.HideSelectionRow.Font = CType(resources.GetObject("gvBuyItems.Appearance.HideSelectionRow.Font"), System.Drawing.Font)
        Me.gvBuyItems.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvBuyItems.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvBuyItems.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvBuyItems.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.OddRow.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.OddRow.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvBuyItems.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvBuyItems.Appearance.Preview.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.Preview.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvBuyItems.Appearance.Row.Font = CType(resources.GetObject("gvBuyItems.Appearance.Row.Font"), System.Drawing.Font)
        Me.gvBuyItems.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.Row.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.Row.Options.UseFont = True
        Me.gvBuyItems.Appearance.Row.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvBuyItems.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvBuyItems.Appearance.SelectedRow.Font = CType(resources.GetObject("gvBuyItems.Appearance.SelectedRow.Font"), System.Drawing.Font)
        Me.gvBuyItems.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvBuyItems.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvBuyItems.Appearance.SelectedRow.Options.UseFont = True
        Me.gvBuyItems.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvBuyItems.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvBuyItems.Appearance.VertLine.Options.UseBackColor = True
        Me.gvBuyItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.gvBuyItems.GridControl = Me.grdBuyItems
        Me.gvBuyItems.Name = "gvBuyItems"
        Me.gvBuyItems.OptionsBehavior.AutoSelectAllInEditor = False
        Me.gvBuyItems.OptionsBehavior.Editable = False
        Me.gvBuyItems.OptionsCustomization.AllowColumnMoving = False
        Me.gvBuyItems.OptionsCustomization.AllowFilter = False
        Me.gvBuyItems.OptionsCustomization.AllowGroup = False
        Me.gvBuyItems.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvBuyItems.OptionsCustomization.AllowSort = False
        Me.gvBuyItems.OptionsMenu.EnableColumnMenu = False
        Me.gvBuyItems.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvBuyItems.OptionsSelection.MultiSelect = True
        Me.gvBuyItems.OptionsView.RowAutoHeight = True
        Me.gvBuyItems.OptionsView.ShowGroupPanel = False
        Me.gvBuyItems.PaintStyleName = "WindowsXP"
        Me.gvBuyItems.RowHeight = 50
        '
        'GridColumn1
        '
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.ColumnEdit = Me.Memo
        Me.GridColumn1.FieldName = "AcStockID"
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
        Me.GridColumn2.FieldName = "Description"
        Me.GridColumn2.MinWidth = 21
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.GridColumn3, "GridColumn3")
        Me.GridColumn3.FieldName = "Quantity"
        Me.GridColumn3.MinWidth = 21
        Me.GridColumn3.Name = "GridColumn3"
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
        Me.lblkiosk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lblkiosk, "lblkiosk")
        Me.lblkiosk.ForeColor = System.Drawing.Color.White
        Me.lblkiosk.Name = "lblkiosk"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'grdGetItems
        '
        resources.ApplyResources(Me.grdGetItems, "grdGetItems")
        Me.grdGetItems.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("grdGetItems.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.grdGetItems.EmbeddedNavigator.TextLocation = CType(resources.GetObject("grdGetItems.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.grdGetItems.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("grdGetItems.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.grdGetItems.MainView = Me.gvGetItems
        Me.grdGetItems.Name = "grdGetItems"
        Me.grdGetItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.Memo2})
        Me.grdGetItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGetItems})
        '
        'gvGetItems
        '
        Me.gvGetItems.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvGetItems.Appearance.ColumnFilterButton.BackColor2 = CType(resources.GetObject("gvGetItems.Appearance.ColumnFilterButton.BackColor2"), System.Drawing.Color)
        Me.gvGetItems.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvGetItems.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.ColumnFilterButton.GradientMode = CType(resources.GetObject("gvGetItems.Appearance.ColumnFilterButton.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvGetItems.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvGetItems.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvGetItems.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.BackColor2 = CType(resources.GetObject("gvGetItems.Appearance.ColumnFilterButtonActive.BackColor2"), System.Drawing.Color)
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.GradientMode = CType(resources.GetObject("gvGetItems.Appearance.ColumnFilterButtonActive.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvGetItems.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvGetItems.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvGetItems.Appearance.Empty.Options.UseBackColor = True
        Me.gvGetItems.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvGetItems.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvGetItems.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvGetItems.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvGetItems.Appearance.FilterCloseButton.BackColor2 = CType(resources.GetObject("gvGetItems.Appearance.FilterCloseButton.BackColor2"), System.Drawing.Color)
        Me.gvGetItems.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvGetItems.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.FilterCloseButton.GradientMode = CType(resources.GetObject("gvGetItems.Appearance.FilterCloseButton.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvGetItems.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvGetItems.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvGetItems.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvGetItems.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvGetItems.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.gvGetItems.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvGetItems.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvGetItems.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvGetItems.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvGetItems.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvGetItems.Appearance.FocusedCell.Font = CType(resources.GetObject("gvGetItems.Appearance.FocusedCell.Font"), System.Drawing.Font)
        Me.gvGetItems.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvGetItems.Appearance.FocusedCell.Options.UseFont = True
        Me.gvGetItems.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvGetItems.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvGetItems.Appearance.FocusedRow.Font = CType(resources.GetObject("gvGetItems.Appearance.FocusedRow.Font"), System.Drawing.Font)
        Me.gvGetItems.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvGetItems.Appearance.FocusedRow.Options.UseFont = True
        Me.gvGetItems.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvGetItems.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvGetItems.Appearance.FooterPanel.BackColor2 = CType(resources.GetObject("gvGetItems.Appearance.FooterPanel.BackColor2"), System.Drawing.Color)
        Me.gvGetItems.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvGetItems.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.FooterPanel.GradientMode = CType(resources.GetObject("gvGetItems.Appearance.FooterPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvGetItems.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvGetItems.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvGetItems.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvGetItems.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvGetItems.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvGetItems.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvGetItems.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvGetItems.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvGetItems.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvGetItems.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvGetItems.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvGetItems.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvGetItems.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvGetItems.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvGetItems.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvGetItems.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvGetItems.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvGetItems.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.gvGetItems.Appearance.GroupRow.Font = CType(resources.GetObject("gvGetItems.Appearance.GroupRow.Font"), System.Drawing.Font)
        Me.gvGetItems.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvGetItems.Appearance.GroupRow.Options.UseFont = True
        Me.gvGetItems.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvGetItems.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvGetItems.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvGetItems.Appearance.HeaderPanel.Font = CType(resources.GetObject("gvGetItems.Appearance.HeaderPanel.Font"), System.Drawing.Font)
        Me.gvGetItems.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvGetItems.Appearance.HeaderPanel.GradientMode = CType(resources.GetObject("gvGetItems.Appearance.HeaderPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvGetItems.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvGetItems.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvGetItems.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvGetItems.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvGetItems.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvGetItems.Appearance.HideSelectionRow.Font = CType(resources.GetObject("gvGetItems.Appearance.HideSelectionRow.Font"), System.Drawing.Font)
        Me.gvGetItems.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvGetItems.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvGetItems.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvGetItems.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvGetItems.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvGetItems.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvGetItems.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.OddRow.Options.UseBackColor = True
        Me.gvGetItems.Appearance.OddRow.Options.UseForeColor = True
        Me.gvGetItems.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvGetItems.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvGetItems.Appearance.Preview.Options.UseBackColor = True
        Me.gvGetItems.Appearance.Preview.Options.UseForeColor = True
        Me.gvGetItems.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvGetItems.Appearance.Row.Font = CType(resources.GetObject("gvGetItems.Appearance.Row.Font"), System.Drawing.Font)
        Me.gvGetItems.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.Row.Options.UseBackColor = True
        Me.gvGetItems.Appearance.Row.Options.UseFont = True
        Me.gvGetItems.Appearance.Row.Options.UseForeColor = True
        Me.gvGetItems.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvGetItems.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvGetItems.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvGetItems.Appearance.SelectedRow.Font = CType(resources.GetObject("gvGetItems.Appearance.SelectedRow.Font"), System.Drawing.Font)
        Me.gvGetItems.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvGetItems.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvGetItems.Appearance.SelectedRow.Options.UseFont = True
        Me.gvGetItems.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvGetItems.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvGetItems.Appearance.VertLine.Options.UseBackColor = True
        Me.gvGetItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.gvGetItems.GridControl = Me.grdGetItems
        Me.gvGetItems.Name = "gvGetItems"
        Me.gvGetItems.OptionsBehavior.AutoSelectAllInEditor = False
        Me.gvGetItems.OptionsBehavior.Editable = False
        Me.gvGetItems.OptionsCustomization.AllowColumnMoving = False
        Me.gvGetItems.OptionsCustomization.AllowColumnResizing = False
        Me.gvGetItems.OptionsCustomization.AllowFilter = False
        Me.gvGetItems.OptionsCustomization.AllowGroup = False
        Me.gvGetItems.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvGetItems.OptionsCustomization.AllowSort = False
        Me.gvGetItems.OptionsMenu.EnableColumnMenu = False
        Me.gvGetItems.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvGetItems.OptionsSelection.MultiSelect = True
        Me.gvGetItems.OptionsView.RowAutoHeight = True
        Me.gvGetItems.OptionsView.ShowGroupPanel = False
        Me.gvGetItems.PaintStyleName = "WindowsXP"
        Me.gvGetItems.RowHeight = 50
        '
        'GridColumn4
        '
        resources.ApplyResources(Me.GridColumn4, "GridColumn4")
        Me.GridColumn4.ColumnEdit = Me.Memo2
        Me.GridColumn4.FieldName = "AcStockID"
        Me.GridColumn4.MinWidth = 21
        Me.GridColumn4.Name = "GridColumn4"
        '
        'Memo2
        '
        Me.Memo2.Name = "Memo2"
        '
        'GridColumn5
        '
        resources.ApplyResources(Me.GridColumn5, "GridColumn5")
        Me.GridColumn5.ColumnEdit = Me.Memo2
        Me.GridColumn5.FieldName = "Description"
        Me.GridColumn5.MinWidth = 21
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.GridColumn6, "GridColumn6")
        Me.GridColumn6.FieldName = "Quantity"
        Me.GridColumn6.MinWidth = 21
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.GridColumn7, "GridColumn7")
        Me.GridColumn7.FieldName = "DiscountType"
        Me.GridColumn7.MinWidth = 21
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.GridColumn8, "GridColumn8")
        Me.GridColumn8.FieldName = "DiscountValue"
        Me.GridColumn8.MinWidth = 21
        Me.GridColumn8.Name = "GridColumn8"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Name = "Panel3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'frmPromotionAvailableDetail
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Stretch
        Me.BackgroundImageStore = My.Resources.Resources.Xp_Blue
        Me.Controls.Add(Me.grdGetItems)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.grdBuyItems)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPromotionAvailableDetail"
        CType(Me.grdBuyItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBuyItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdGetItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGetItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Memo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grdBuyItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBuyItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ToolStripMain As ToolStrip
    Friend WithEvents btnExit As ToolStripButton
    Friend WithEvents btnKeyboard As ToolStripButton
    Friend WithEvents lblkiosk As Label
    Friend WithEvents btnSave As ToolStripButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents grdGetItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGetItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Memo As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents Memo2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
End Class
