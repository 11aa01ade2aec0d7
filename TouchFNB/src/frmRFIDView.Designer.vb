<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmRFIDView
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRFIDView))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.lblStockID = New DevExpress.XtraEditors.LabelControl()
        Me.lblKiosk = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.grdKiosk = New DevExpress.XtraGrid.GridControl()
        Me.gvKiosk = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSerialNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.grdKiosk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvKiosk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblDescription)
        Me.Panel1.Controls.Add(Me.lblStockID)
        Me.Panel1.Controls.Add(Me.lblKiosk)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'lblDescription
        '
        Me.lblDescription.Appearance.Font = CType(resources.GetObject("lblDescription.Appearance.Font"), System.Drawing.Font)
        Me.lblDescription.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblDescription.Appearance.Options.UseFont = True
        Me.lblDescription.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.lblDescription, "lblDescription")
        Me.lblDescription.Name = "lblDescription"
        '
        'lblStockID
        '
        Me.lblStockID.Appearance.Font = CType(resources.GetObject("lblStockID.Appearance.Font"), System.Drawing.Font)
        Me.lblStockID.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblStockID.Appearance.Options.UseFont = True
        Me.lblStockID.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.lblStockID, "lblStockID")
        Me.lblStockID.Name = "lblStockID"
        '
        'lblKiosk
        '
        resources.ApplyResources(Me.lblKiosk, "lblKiosk")
        Me.lblKiosk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKiosk.ForeColor = System.Drawing.Color.White
        Me.lblKiosk.Name = "lblKiosk"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Name = "ToolStrip2"
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Name = "btnClose"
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
        Me.gvKiosk.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvKiosk.Appearance.FocusedCell.Font = CType(resources.GetObject("gvKiosk.Appearance.FocusedCell.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FocusedCell.Options.UseFont = True
        Me.gvKiosk.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvKiosk.Appearance.FocusedRow.Font = CType(resources.GetObject("gvKiosk.Appearance.FocusedRow.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FocusedRow.Options.UseFont = True
        Me.gvKiosk.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FooterPanel.BackColor2 = CType(resources.GetObject("gvKiosk.Appearance.FooterPanel.BackColor2"), System.Drawing.Color)
        Me.gvKiosk.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FooterPanel.Font = CType(resources.GetObject("gvKiosk.Appearance.FooterPanel.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FooterPanel.GradientMode = CType(resources.GetObject("gvKiosk.Appearance.FooterPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvKiosk.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.FooterPanel.Options.UseFont = True
        Me.gvKiosk.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupFooter.Font = CType(resources.GetObject("gvKiosk.Appearance.GroupFooter.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.GroupFooter.Options.UseFont = True
        Me.gvKiosk.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvKiosk.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvKiosk.Appearance.GroupRow.Font = CType(resources.GetObject("gvKiosk.Appearance.GroupRow.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.GroupRow.Options.UseFont = True
        Me.gvKiosk.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.HeaderPanel.BackColor2 = CType(resources.GetObject("gvKiosk.Appearance.HeaderPanel.BackColor2"), System.Drawing.Color)
        Me.gvKiosk.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvKiosk.Appearance.HeaderPanel.Font = CType(resources.GetObject("gvKiosk.Appearance.HeaderPanel.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.HeaderPanel.GradientMode = CType(resources.GetObject("gvKiosk.Appearance.HeaderPanel.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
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
        Me.gvKiosk.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvKiosk.Appearance.SelectedRow.Font = CType(resources.GetObject("gvKiosk.Appearance.SelectedRow.Font"), System.Drawing.Font)
        Me.gvKiosk.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.SelectedRow.Options.UseFont = True
        Me.gvKiosk.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvKiosk.Appearance.VertLine.Options.UseBackColor = True
        Me.gvKiosk.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSerialNumber})
        Me.gvKiosk.GridControl = Me.grdKiosk
        Me.gvKiosk.Name = "gvKiosk"
        Me.gvKiosk.OptionsBehavior.AutoSelectAllInEditor = False
        Me.gvKiosk.OptionsCustomization.AllowColumnMoving = False
        Me.gvKiosk.OptionsCustomization.AllowColumnResizing = False
        Me.gvKiosk.OptionsCustomization.AllowFilter = False
        Me.gvKiosk.OptionsCustomization.AllowGroup = False
        Me.gvKiosk.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvKiosk.OptionsCustomization.AllowSort = False
        Me.gvKiosk.OptionsMenu.EnableColumnMenu = False
        Me.gvKiosk.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvKiosk.OptionsSelection.MultiSelect = True
        Me.gvKiosk.OptionsView.ColumnAutoWidth = False
        Me.gvKiosk.OptionsView.ShowGroupPanel = False
        Me.gvKiosk.PaintStyleName = "WindowsXP"
        '
        'colSerialNumber
        '
        resources.ApplyResources(Me.colSerialNumber, "colSerialNumber")
        Me.colSerialNumber.FieldName = "RFIDSerialNumber"
        Me.colSerialNumber.Name = "colSerialNumber"
        Me.colSerialNumber.OptionsColumn.AllowEdit = False
        Me.colSerialNumber.OptionsColumn.ReadOnly = True
        Me.colSerialNumber.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colSerialNumber.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'frmRFIDView
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Stretch
        Me.BackgroundImageStore = My.Resources.Resources.Xp_Blue
        Me.Controls.Add(Me.grdKiosk)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmRFIDView"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.grdKiosk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvKiosk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents lblKiosk As Label
    Friend WithEvents grdKiosk As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvKiosk As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSerialNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStockID As DevExpress.XtraEditors.LabelControl
End Class
