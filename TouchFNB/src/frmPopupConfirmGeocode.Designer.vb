<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPopupConfirmGeocode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPopupConfirmGeocode))
        Me.LayoutControlRoot = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GeocodeResponseDS = New System.Data.DataSet()
        Me.GeoCodeTable = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btn_No = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Yes = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_OpenGoogleMap = New System.Windows.Forms.Button()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.BS_GeocodeResponse = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LCG_root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_QuestionCoordinate = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BN_GeocodeResponse = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.LayoutControlRoot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControlRoot.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeocodeResponseDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeoCodeTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_GeocodeResponse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_QuestionCoordinate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BN_GeocodeResponse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BN_GeocodeResponse.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControlRoot
        '
        Me.LayoutControlRoot.BackColor = System.Drawing.SystemColors.Control
        Me.LayoutControlRoot.Controls.Add(Me.GridControl1)
        Me.LayoutControlRoot.Controls.Add(Me.btn_No)
        Me.LayoutControlRoot.Controls.Add(Me.btn_Yes)
        Me.LayoutControlRoot.Controls.Add(Me.btn_OpenGoogleMap)
        Me.LayoutControlRoot.Controls.Add(Me.TextEdit3)
        Me.LayoutControlRoot.Controls.Add(Me.Label1)
        Me.LayoutControlRoot.Controls.Add(Me.TextEdit1)
        Me.LayoutControlRoot.Controls.Add(Me.TextEdit2)
        Me.LayoutControlRoot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControlRoot.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlRoot.Name = "LayoutControlRoot"
        Me.LayoutControlRoot.Root = Me.LCG_root
        Me.LayoutControlRoot.Size = New System.Drawing.Size(845, 675)
        Me.LayoutControlRoot.TabIndex = 0
        Me.LayoutControlRoot.Text = "LayoutControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BS_GeocodeResponse
        Me.GridControl1.Location = New System.Drawing.Point(23, 55)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(799, 268)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GeocodeResponseDS
        '
        Me.GeocodeResponseDS.DataSetName = "GeocodeResponseDS"
        Me.GeocodeResponseDS.Tables.AddRange(New System.Data.DataTable() {Me.GeoCodeTable})
        '
        'GeoCodeTable
        '
        Me.GeoCodeTable.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3})
        Me.GeoCodeTable.TableName = "GeoCodeTableName"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Latitude"
        Me.DataColumn1.DataType = GetType(Double)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Longitude"
        Me.DataColumn2.DataType = GetType(Double)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Address"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLatitude, Me.colLongitude, Me.colAddress})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colLatitude
        '
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.Visible = True
        Me.colLatitude.VisibleIndex = 0
        Me.colLatitude.Width = 227
        '
        'colLongitude
        '
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.Visible = True
        Me.colLongitude.VisibleIndex = 1
        Me.colLongitude.Width = 221
        '
        'colAddress
        '
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 2
        Me.colAddress.Width = 1129
        '
        'btn_No
        '
        Me.btn_No.Appearance.BackColor = System.Drawing.Color.Red
        Me.btn_No.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btn_No.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btn_No.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_No.Appearance.Options.UseBackColor = True
        Me.btn_No.Appearance.Options.UseFont = True
        Me.btn_No.Appearance.Options.UseForeColor = True
        Me.btn_No.Location = New System.Drawing.Point(426, 612)
        Me.btn_No.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_No.Name = "btn_No"
        Me.btn_No.Size = New System.Drawing.Size(394, 38)
        Me.btn_No.StyleController = Me.LayoutControlRoot
        Me.btn_No.TabIndex = 20
        Me.btn_No.Text = "No"
        '
        'btn_Yes
        '
        Me.btn_Yes.Appearance.BackColor = System.Drawing.Color.Blue
        Me.btn_Yes.Appearance.BackColor2 = System.Drawing.Color.Blue
        Me.btn_Yes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Yes.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Yes.Appearance.Options.UseBackColor = True
        Me.btn_Yes.Appearance.Options.UseFont = True
        Me.btn_Yes.Appearance.Options.UseForeColor = True
        Me.btn_Yes.Location = New System.Drawing.Point(25, 612)
        Me.btn_Yes.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_Yes.Name = "btn_Yes"
        Me.btn_Yes.Size = New System.Drawing.Size(391, 38)
        Me.btn_Yes.StyleController = Me.LayoutControlRoot
        Me.btn_Yes.TabIndex = 19
        Me.btn_Yes.Text = "Yes"
        '
        'btn_OpenGoogleMap
        '
        Me.btn_OpenGoogleMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btn_OpenGoogleMap.Location = New System.Drawing.Point(120, 468)
        Me.btn_OpenGoogleMap.Name = "btn_OpenGoogleMap"
        Me.btn_OpenGoogleMap.Size = New System.Drawing.Size(605, 44)
        Me.btn_OpenGoogleMap.TabIndex = 7
        Me.btn_OpenGoogleMap.Text = "Open in Google Map"
        Me.btn_OpenGoogleMap.UseVisualStyleBackColor = True
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_GeocodeResponse, "Address", True))
        Me.TextEdit3.Location = New System.Drawing.Point(106, 424)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Size = New System.Drawing.Size(709, 24)
        Me.TextEdit3.StyleController = Me.LayoutControlRoot
        Me.TextEdit3.TabIndex = 6
        '
        'BS_GeocodeResponse
        '
        Me.BS_GeocodeResponse.DataMember = "GeoCodeTableName"
        Me.BS_GeocodeResponse.DataSource = Me.GeocodeResponseDS
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(23, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(799, 26)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Geocode coordination results:"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_GeocodeResponse, "Latitude", True))
        Me.TextEdit1.Location = New System.Drawing.Point(106, 336)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(709, 24)
        Me.TextEdit1.StyleController = Me.LayoutControlRoot
        Me.TextEdit1.TabIndex = 5
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_GeocodeResponse, "Longitude", True))
        Me.TextEdit2.Location = New System.Drawing.Point(106, 380)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(709, 24)
        Me.TextEdit2.StyleController = Me.LayoutControlRoot
        Me.TextEdit2.TabIndex = 5
        '
        'LCG_root
        '
        Me.LCG_root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_root.GroupBordersVisible = False
        Me.LCG_root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.lbl_QuestionCoordinate, Me.EmptySpaceItem1, Me.LayoutControlItem8})
        Me.LCG_root.Name = "Root"
        Me.LCG_root.OptionsItemText.TextToControlDistance = 4
        Me.LCG_root.Padding = New DevExpress.XtraLayout.Utils.Padding(20, 20, 20, 20)
        Me.LCG_root.Size = New System.Drawing.Size(845, 675)
        Me.LCG_root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.Label1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(805, 32)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.TextEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 306)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 10, 10)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(805, 44)
        Me.LayoutControlItem2.Text = "Latitude"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(72, 21)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.TextEdit2
        Me.LayoutControlItem3.CustomizationFormText = "Longitude:"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 350)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 10, 10)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(805, 44)
        Me.LayoutControlItem3.Text = "Longitude"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(72, 21)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.TextEdit3
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 394)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 10, 10, 10)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(805, 44)
        Me.LayoutControlItem4.Text = "Address"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(72, 21)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_OpenGoogleMap
        Me.LayoutControlItem5.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutControlItem5.FillControlToClientArea = False
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 438)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(225, 64)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(100, 100, 10, 10)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(805, 64)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        Me.LayoutControlItem5.TrimClientAreaToControl = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btn_Yes
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 587)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(401, 48)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btn_No
        Me.LayoutControlItem7.Location = New System.Drawing.Point(401, 587)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(404, 48)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'lbl_QuestionCoordinate
        '
        Me.lbl_QuestionCoordinate.AllowHotTrack = False
        Me.lbl_QuestionCoordinate.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lbl_QuestionCoordinate.AppearanceItemCaption.Options.UseFont = True
        Me.lbl_QuestionCoordinate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lbl_QuestionCoordinate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl_QuestionCoordinate.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbl_QuestionCoordinate.Location = New System.Drawing.Point(0, 519)
        Me.lbl_QuestionCoordinate.Name = "lbl_QuestionCoordinate"
        Me.lbl_QuestionCoordinate.Padding = New DevExpress.XtraLayout.Utils.Padding(20, 20, 20, 20)
        Me.lbl_QuestionCoordinate.Size = New System.Drawing.Size(805, 68)
        Me.lbl_QuestionCoordinate.StartNewLine = True
        Me.lbl_QuestionCoordinate.Text = "Do you want to use this as geo coordination?"
        Me.lbl_QuestionCoordinate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lbl_QuestionCoordinate.TextSize = New System.Drawing.Size(455, 28)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 502)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(805, 17)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.GridControl1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(805, 274)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'BN_GeocodeResponse
        '
        Me.BN_GeocodeResponse.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BN_GeocodeResponse.BindingSource = Me.BS_GeocodeResponse
        Me.BN_GeocodeResponse.CountItem = Me.BindingNavigatorCountItem
        Me.BN_GeocodeResponse.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BN_GeocodeResponse.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BN_GeocodeResponse.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BN_GeocodeResponse.Location = New System.Drawing.Point(0, 0)
        Me.BN_GeocodeResponse.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BN_GeocodeResponse.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BN_GeocodeResponse.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BN_GeocodeResponse.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BN_GeocodeResponse.Name = "BN_GeocodeResponse"
        Me.BN_GeocodeResponse.PositionItem = Me.BindingNavigatorPositionItem
        Me.BN_GeocodeResponse.Size = New System.Drawing.Size(845, 27)
        Me.BN_GeocodeResponse.TabIndex = 1
        Me.BN_GeocodeResponse.Text = "BindingNavigator1"
        Me.BN_GeocodeResponse.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'frmPopupConfirmGeocode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 675)
        Me.Controls.Add(Me.BN_GeocodeResponse)
        Me.Controls.Add(Me.LayoutControlRoot)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPopupConfirmGeocode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select coordination"
        CType(Me.LayoutControlRoot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControlRoot.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeocodeResponseDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeoCodeTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_GeocodeResponse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_QuestionCoordinate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BN_GeocodeResponse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BN_GeocodeResponse.ResumeLayout(False)
        Me.BN_GeocodeResponse.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LayoutControlRoot As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCG_root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Label1 As Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_OpenGoogleMap As Button
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_Yes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_No As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbl_QuestionCoordinate As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GeocodeResponseDS As DataSet
    Friend WithEvents GeoCodeTable As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BS_GeocodeResponse As BindingSource
    Friend WithEvents BN_GeocodeResponse As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
End Class
