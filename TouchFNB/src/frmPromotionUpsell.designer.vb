<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPromotionUpsell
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
        Me.pnlBase = New DevExpress.XtraEditors.PanelControl()
        Me.grdKiosk = New DevExpress.XtraGrid.GridControl()
        Me.gvKiosk = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Memo = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkYN = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnDetail = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.pnlBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase.SuspendLayout()
        CType(Me.grdKiosk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvKiosk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkYN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBase
        '
        Me.pnlBase.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlBase.Appearance.Options.UseBackColor = True
        Me.pnlBase.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBase.Controls.Add(Me.grdKiosk)
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBase.Location = New System.Drawing.Point(0, 87)
        Me.pnlBase.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(985, 651)
        Me.pnlBase.TabIndex = 0
        '
        'grdKiosk
        '
        Me.grdKiosk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdKiosk.EmbeddedNavigator.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdKiosk.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grdKiosk.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.grdKiosk.EmbeddedNavigator.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        Me.grdKiosk.Location = New System.Drawing.Point(0, 0)
        Me.grdKiosk.MainView = Me.gvKiosk
        Me.grdKiosk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grdKiosk.Name = "grdKiosk"
        Me.grdKiosk.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkYN, Me.btnDetail, Me.Memo})
        Me.grdKiosk.Size = New System.Drawing.Size(985, 651)
        Me.grdKiosk.TabIndex = 1
        Me.grdKiosk.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvKiosk})
        '
        'gvKiosk
        '
        Me.gvKiosk.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvKiosk.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvKiosk.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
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
        Me.gvKiosk.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvKiosk.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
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
        Me.gvKiosk.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gvKiosk.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FocusedCell.Options.UseFont = True
        Me.gvKiosk.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvKiosk.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gvKiosk.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.FocusedRow.Options.UseFont = True
        Me.gvKiosk.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvKiosk.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvKiosk.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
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
        Me.gvKiosk.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gvKiosk.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.GroupRow.Options.UseFont = True
        Me.gvKiosk.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvKiosk.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvKiosk.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.gvKiosk.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvKiosk.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvKiosk.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvKiosk.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvKiosk.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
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
        Me.gvKiosk.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.gvKiosk.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.Row.Options.UseBackColor = True
        Me.gvKiosk.Appearance.Row.Options.UseFont = True
        Me.gvKiosk.Appearance.Row.Options.UseForeColor = True
        Me.gvKiosk.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvKiosk.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvKiosk.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvKiosk.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.gvKiosk.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvKiosk.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvKiosk.Appearance.SelectedRow.Options.UseFont = True
        Me.gvKiosk.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvKiosk.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvKiosk.Appearance.VertLine.Options.UseBackColor = True
        Me.gvKiosk.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn5, Me.GridColumn3, Me.GridColumn1, Me.GridColumn4})
        Me.gvKiosk.DetailHeight = 431
        Me.gvKiosk.GridControl = Me.grdKiosk
        Me.gvKiosk.Name = "gvKiosk"
        Me.gvKiosk.OptionsBehavior.AutoSelectAllInEditor = False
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
        Me.gvKiosk.RowHeight = 62
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Bonus Buy Number"
        Me.GridColumn2.ColumnEdit = Me.Memo
        Me.GridColumn2.FieldName = "BonusBuyNumber"
        Me.GridColumn2.MinWidth = 24
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 353
        '
        'Memo
        '
        Me.Memo.Name = "Memo"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Type"
        Me.GridColumn5.ColumnEdit = Me.Memo
        Me.GridColumn5.FieldName = "CouponType"
        Me.GridColumn5.MinWidth = 25
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 251
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.ColumnEdit = Me.Memo
        Me.GridColumn3.FieldName = "Description"
        Me.GridColumn3.MinWidth = 24
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 1046
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Min Value"
        Me.GridColumn1.FieldName = "MinValue"
        Me.GridColumn1.MinWidth = 25
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 202
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Left"
        Me.GridColumn4.FieldName = "LeftAmount"
        Me.GridColumn4.MinWidth = 25
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 206
        '
        'chkYN
        '
        Me.chkYN.Name = "chkYN"
        Me.chkYN.ValueChecked = "Y"
        Me.chkYN.ValueUnchecked = "N"
        '
        'btnDetail
        '
        Me.btnDetail.AutoHeight = False
        Me.btnDetail.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnDetail.Name = "btnDetail"
        Me.btnDetail.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(985, 87)
        Me.Panel1.TabIndex = 42
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(885, 0)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(100, 87)
        Me.btnClose.TabIndex = 130
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(45, 23)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(439, 47)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Coupon Upsell (Auto)"
        '
        'frmPromotionUpsell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 738)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPromotionUpsell"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPromotionUpsell"
        CType(Me.pnlBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        CType(Me.grdKiosk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvKiosk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Memo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkYN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBase As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents grdKiosk As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvKiosk As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Memo As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkYN As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnDetail As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
End Class
