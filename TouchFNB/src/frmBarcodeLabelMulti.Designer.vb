Partial Class frmBarcodeLabelMulti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBarcodeLabelMulti))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BSAcStkAll = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.AcStkAllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pfRpPOSRePrintReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report = New TouchFNB.Report()
        Me.pfRpPOSRePrintReceiptTableAdapter = New TouchFNB.ReportTableAdapters.pfRpPOSRePrintReceiptTableAdapter()
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcCSDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        Me.AcStkAllTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcStkAllTableAdapter()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.cboSearch = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkStockActive = New DevExpress.XtraEditors.CheckEdit()
        Me.btnMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPlus = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNoOfCopies = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnDesign = New System.Windows.Forms.ToolStripButton()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgResult = New DevExpress.XtraGrid.GridControl()
        Me.GridResult = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNumOfCopy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn101 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn102 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn103 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn104 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn105 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn106 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn107 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn108 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn109 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn110 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn111 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn112 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn113 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn114 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn115 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn116 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn117 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn118 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn119 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn120 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn121 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn122 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn123 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn124 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn125 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn126 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn127 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn128 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn129 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn130 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn131 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn132 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn133 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn134 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn135 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn136 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn137 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn138 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn139 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn140 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn141 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn142 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn143 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn144 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn145 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn146 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn147 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn148 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn149 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn150 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn151 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn152 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn153 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn154 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn155 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn156 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn157 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn158 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn159 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn160 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn161 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn162 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn163 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn164 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn165 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn166 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn167 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn168 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn169 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn170 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn171 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn172 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn173 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn174 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn175 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn176 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn177 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn178 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn179 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn180 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn181 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn182 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn183 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn184 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn185 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn186 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn187 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn188 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn189 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn190 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn191 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn192 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn193 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn194 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn195 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlAdd = New DevExpress.XtraEditors.PanelControl()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlRemove = New DevExpress.XtraEditors.PanelControl()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dgSearch = New DevExpress.XtraGrid.GridControl()
        Me.GridSearch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn85 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn86 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn87 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn88 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn89 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn90 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn91 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn92 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn93 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn94 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn95 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn96 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn97 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn98 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn99 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rptBarcodeLabel = New Stimulsoft.Report.StiReport()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.BSAcStkAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcStkAllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pfRpPOSRePrintReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsGrid.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.chkStockActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoOfCopies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.pnlAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAdd.SuspendLayout()
        CType(Me.pnlRemove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRemove.SuspendLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BSAcStkAll
        '
        Me.BSAcStkAll.DataSource = Me.FNBDataSet
        Me.BSAcStkAll.Position = 0
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pfRpPOSRePrintReceiptBindingSource
        '
        Me.pfRpPOSRePrintReceiptBindingSource.DataMember = "pfRpPOSRePrintReceipt"
        Me.pfRpPOSRePrintReceiptBindingSource.DataSource = Me.Report
        '
        'Report
        '
        Me.Report.DataSetName = "Report"
        Me.Report.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pfRpPOSRePrintReceiptTableAdapter
        '
        Me.pfRpPOSRePrintReceiptTableAdapter.ClearBeforeFill = True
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
        'AcCSDTableAdapter
        '
        Me.AcCSDTableAdapter.ClearBeforeFill = True
        '
        'AcStkAllTableAdapter
        '
        Me.AcStkAllTableAdapter.ClearBeforeFill = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.lblFormText)
        Me.Panel6.Controls.Add(Me.btnKeyboard)
        Me.Panel6.Controls.Add(Me.btnClose)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(939, 73)
        Me.Panel6.TabIndex = 22
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(25, 22)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(233, 29)
        Me.lblFormText.TabIndex = 102
        Me.lblFormText.Text = "Print Barcode Label"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(785, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(864, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 73)
        Me.btnClose.TabIndex = 12
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnSearch)
        Me.PanelControl1.Controls.Add(Me.cboSearch)
        Me.PanelControl1.Controls.Add(Me.cboType)
        Me.PanelControl1.Controls.Add(Me.Panel1)
        Me.PanelControl1.Controls.Add(Me.txtValue)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 73)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(939, 100)
        Me.PanelControl1.TabIndex = 23
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSearch.Image = My.Resources.Resources.icons8_search_32_grey
        Me.btnSearch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSearch.Location = New System.Drawing.Point(447, 18)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(92, 60)
        Me.btnSearch.TabIndex = 84
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "F10"
        Me.btnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'cboSearch
        '
        Me.cboSearch.Location = New System.Drawing.Point(15, 18)
        Me.cboSearch.Name = "cboSearch"
        Me.cboSearch.Properties.AdvancedModeOptions.Label = "Search"
        Me.cboSearch.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearch.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearch.Properties.Appearance.Options.UseBackColor = True
        Me.cboSearch.Properties.Appearance.Options.UseFont = True
        Me.cboSearch.Properties.AutoHeight = False
        Me.cboSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearch.Properties.Items.AddRange(New Object() {"Barcode", "Code", "Description", "Description1"})
        Me.cboSearch.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearch.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboSearch.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboSearch.Size = New System.Drawing.Size(152, 60)
        Me.cboSearch.TabIndex = 83
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(173, 18)
        Me.cboType.Name = "cboType"
        Me.cboType.Properties.AdvancedModeOptions.Label = "Type"
        Me.cboType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboType.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.Properties.Appearance.Options.UseBackColor = True
        Me.cboType.Properties.Appearance.Options.UseFont = True
        Me.cboType.Properties.AutoHeight = False
        Me.cboType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboType.Properties.Items.AddRange(New Object() {"Match Beginning", "Match Anywhere"})
        Me.cboType.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboType.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboType.Size = New System.Drawing.Size(194, 60)
        Me.cboType.TabIndex = 82
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkStockActive)
        Me.Panel1.Controls.Add(Me.btnMinus)
        Me.Panel1.Controls.Add(Me.btnPlus)
        Me.Panel1.Controls.Add(Me.txtNoOfCopies)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(548, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(391, 100)
        Me.Panel1.TabIndex = 81
        '
        'chkStockActive
        '
        Me.chkStockActive.EditValue = True
        Me.chkStockActive.Location = New System.Drawing.Point(10, 19)
        Me.chkStockActive.Name = "chkStockActive"
        Me.chkStockActive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkStockActive.Properties.Appearance.Options.UseFont = True
        Me.chkStockActive.Properties.Caption = "Active Stock Item Only"
        Me.chkStockActive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkStockActive.Size = New System.Drawing.Size(186, 23)
        Me.chkStockActive.TabIndex = 45
        '
        'btnMinus
        '
        Me.btnMinus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnMinus.Appearance.Options.UseFont = True
        Me.btnMinus.Location = New System.Drawing.Point(156, 55)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(60, 27)
        Me.btnMinus.TabIndex = 41
        Me.btnMinus.Text = "-"
        '
        'btnPlus
        '
        Me.btnPlus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnPlus.Appearance.Options.UseFont = True
        Me.btnPlus.Location = New System.Drawing.Point(318, 55)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(60, 27)
        Me.btnPlus.TabIndex = 43
        Me.btnPlus.Text = "+"
        '
        'txtNoOfCopies
        '
        Me.txtNoOfCopies.EditValue = "1"
        Me.txtNoOfCopies.Location = New System.Drawing.Point(222, 56)
        Me.txtNoOfCopies.Name = "txtNoOfCopies"
        Me.txtNoOfCopies.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtNoOfCopies.Properties.Appearance.Options.UseFont = True
        Me.txtNoOfCopies.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNoOfCopies.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNoOfCopies.Properties.MaxLength = 7
        Me.txtNoOfCopies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNoOfCopies.Size = New System.Drawing.Size(90, 26)
        Me.txtNoOfCopies.TabIndex = 42
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 59)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(128, 19)
        Me.LabelControl3.TabIndex = 44
        Me.LabelControl3.Text = "Number of Copies"
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.Location = New System.Drawing.Point(373, 18)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.AdvancedModeOptions.Label = "Value"
        Me.txtValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Properties.Appearance.Options.UseFont = True
        Me.txtValue.Properties.AutoHeight = False
        Me.txtValue.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtValue.Size = New System.Drawing.Size(68, 61)
        Me.txtValue.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 529)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(939, 111)
        Me.Panel2.TabIndex = 24
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDesign, Me.btnPreview, Me.btnPrint})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(613, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(326, 111)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "Terminal Setting"
        '
        'btnDesign
        '
        Me.btnDesign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.btnDesign.Image = My.Resources.Resources.edit_file_80_orange
        Me.btnDesign.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Padding = New System.Windows.Forms.Padding(12, 0, 12, 0)
        Me.btnDesign.Size = New System.Drawing.Size(108, 108)
        Me.btnDesign.Text = "&Design"
        Me.btnDesign.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnPreview
        '
        Me.btnPreview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.btnPreview.Image = My.Resources.Resources.file_preview_80_orange
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Padding = New System.Windows.Forms.Padding(10, 0, 9, 0)
        Me.btnPreview.Size = New System.Drawing.Size(103, 108)
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPreview.ToolTipText = "Preview (F8)"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.btnPrint.Image = My.Resources.Resources.print_80_orange
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Padding = New System.Windows.Forms.Padding(14, 0, 14, 0)
        Me.btnPrint.Size = New System.Drawing.Size(112, 108)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.ToolTipText = "Print (F6)"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgResult, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.dgSearch, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl2, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 173)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(939, 356)
        Me.TableLayoutPanel1.TabIndex = 25
        '
        'dgResult
        '
        Me.dgResult.ContextMenuStrip = Me.cmsGrid
        Me.dgResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgResult.Location = New System.Drawing.Point(518, 38)
        Me.dgResult.MainView = Me.GridResult
        Me.dgResult.Name = "dgResult"
        Me.dgResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1})
        Me.dgResult.Size = New System.Drawing.Size(418, 315)
        Me.dgResult.TabIndex = 92
        Me.dgResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridResult})
        '
        'GridResult
        '
        Me.GridResult.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridResult.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridResult.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridResult.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridResult.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridResult.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridResult.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridResult.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridResult.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridResult.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridResult.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridResult.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridResult.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridResult.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridResult.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridResult.Appearance.Empty.Options.UseBackColor = True
        Me.GridResult.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridResult.Appearance.EvenRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridResult.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridResult.Appearance.EvenRow.Options.UseFont = True
        Me.GridResult.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridResult.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridResult.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridResult.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridResult.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridResult.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridResult.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridResult.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridResult.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridResult.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridResult.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridResult.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridResult.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridResult.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridResult.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridResult.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridResult.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridResult.Appearance.FocusedCell.Options.UseFont = True
        Me.GridResult.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridResult.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridResult.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridResult.Appearance.FocusedRow.Options.UseFont = True
        Me.GridResult.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridResult.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridResult.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridResult.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridResult.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridResult.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridResult.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridResult.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridResult.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridResult.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridResult.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridResult.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridResult.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridResult.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridResult.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridResult.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridResult.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridResult.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridResult.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridResult.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridResult.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridResult.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridResult.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridResult.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridResult.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridResult.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridResult.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridResult.Appearance.GroupRow.Options.UseFont = True
        Me.GridResult.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridResult.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridResult.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridResult.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridResult.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.GridResult.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridResult.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridResult.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridResult.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridResult.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridResult.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridResult.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridResult.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridResult.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridResult.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridResult.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridResult.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridResult.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridResult.Appearance.HotTrackedRow.Options.UseFont = True
        Me.GridResult.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridResult.Appearance.OddRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridResult.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.OddRow.Options.UseBackColor = True
        Me.GridResult.Appearance.OddRow.Options.UseFont = True
        Me.GridResult.Appearance.OddRow.Options.UseForeColor = True
        Me.GridResult.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridResult.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridResult.Appearance.Preview.Options.UseBackColor = True
        Me.GridResult.Appearance.Preview.Options.UseForeColor = True
        Me.GridResult.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridResult.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridResult.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.Row.Options.UseBackColor = True
        Me.GridResult.Appearance.Row.Options.UseFont = True
        Me.GridResult.Appearance.Row.Options.UseForeColor = True
        Me.GridResult.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridResult.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridResult.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridResult.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridResult.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridResult.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridResult.Appearance.SelectedRow.Options.UseFont = True
        Me.GridResult.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridResult.Appearance.TopNewRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridResult.Appearance.TopNewRow.Options.UseFont = True
        Me.GridResult.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridResult.Appearance.VertLine.Options.UseBackColor = True
        Me.GridResult.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNumOfCopy, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn101, Me.GridColumn102, Me.GridColumn103, Me.GridColumn104, Me.GridColumn105, Me.GridColumn106, Me.GridColumn107, Me.GridColumn108, Me.GridColumn109, Me.GridColumn110, Me.GridColumn111, Me.GridColumn112, Me.GridColumn113, Me.GridColumn114, Me.GridColumn115, Me.GridColumn116, Me.GridColumn117, Me.GridColumn118, Me.GridColumn119, Me.GridColumn120, Me.GridColumn121, Me.GridColumn122, Me.GridColumn123, Me.GridColumn124, Me.GridColumn125, Me.GridColumn126, Me.GridColumn127, Me.GridColumn128, Me.GridColumn129, Me.GridColumn130, Me.GridColumn131, Me.GridColumn132, Me.GridColumn133, Me.GridColumn134, Me.GridColumn135, Me.GridColumn136, Me.GridColumn137, Me.GridColumn138, Me.GridColumn139, Me.GridColumn140, Me.GridColumn141, Me.GridColumn142, Me.GridColumn143, Me.GridColumn144, Me.GridColumn145, Me.GridColumn146, Me.GridColumn147, Me.GridColumn148, Me.GridColumn149, Me.GridColumn150, Me.GridColumn151, Me.GridColumn152, Me.GridColumn153, Me.GridColumn154, Me.GridColumn155, Me.GridColumn156, Me.GridColumn157, Me.GridColumn158, Me.GridColumn159, Me.GridColumn160, Me.GridColumn161, Me.GridColumn162, Me.GridColumn163, Me.GridColumn164, Me.GridColumn165, Me.GridColumn166, Me.GridColumn167, Me.GridColumn168, Me.GridColumn169, Me.GridColumn170, Me.GridColumn171, Me.GridColumn172, Me.GridColumn173, Me.GridColumn174, Me.GridColumn175, Me.GridColumn176, Me.GridColumn177, Me.GridColumn178, Me.GridColumn179, Me.GridColumn180, Me.GridColumn181, Me.GridColumn182, Me.GridColumn183, Me.GridColumn184, Me.GridColumn185, Me.GridColumn186, Me.GridColumn187, Me.GridColumn188, Me.GridColumn189, Me.GridColumn190, Me.GridColumn191, Me.GridColumn192, Me.GridColumn193, Me.GridColumn194, Me.GridColumn195})
        Me.GridResult.GridControl = Me.dgResult
        Me.GridResult.Name = "GridResult"
        Me.GridResult.OptionsCustomization.AllowFilter = False
        Me.GridResult.OptionsCustomization.AllowGroup = False
        Me.GridResult.OptionsDetail.EnableMasterViewMode = False
        Me.GridResult.OptionsLayout.StoreDataSettings = False
        Me.GridResult.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridResult.OptionsSelection.MultiSelect = True
        Me.GridResult.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridResult.OptionsView.AllowHtmlDrawGroups = False
        Me.GridResult.OptionsView.EnableAppearanceEvenRow = True
        Me.GridResult.OptionsView.EnableAppearanceOddRow = True
        Me.GridResult.OptionsView.RowAutoHeight = True
        Me.GridResult.OptionsView.ShowAutoFilterRow = True
        Me.GridResult.OptionsView.ShowGroupPanel = False
        Me.GridResult.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridResult.OptionsView.ShowIndicator = False
        Me.GridResult.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridResult.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridResult.PaintStyleName = "WindowsXP"
        Me.GridResult.RowHeight = 40
        '
        'colNumOfCopy
        '
        Me.colNumOfCopy.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.colNumOfCopy.AppearanceHeader.Options.UseFont = True
        Me.colNumOfCopy.Caption = "Number of Copies"
        Me.colNumOfCopy.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colNumOfCopy.FieldName = "NumOfCopies"
        Me.colNumOfCopy.MinWidth = 130
        Me.colNumOfCopy.Name = "colNumOfCopy"
        Me.colNumOfCopy.OptionsColumn.AllowShowHide = False
        Me.colNumOfCopy.OptionsColumn.FixedWidth = True
        Me.colNumOfCopy.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.colNumOfCopy.Visible = True
        Me.colNumOfCopy.VisibleIndex = 1
        Me.colNumOfCopy.Width = 130
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemSpinEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default]), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up, "", 30, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default]), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", 30, True, True, True, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemSpinEdit1.MaskSettings.Set("mask", "d")
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        Me.RepositoryItemSpinEdit1.UseMaskAsDisplayFormat = True
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.Caption = "Barcode"
        Me.GridColumn1.FieldName = "Barcode"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.Caption = "Code"
        Me.GridColumn2.FieldName = "Code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "Description"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 150
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.Caption = "Description 1"
        Me.GridColumn4.FieldName = "Description1"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 150
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.Caption = "UOM"
        Me.GridColumn5.FieldName = "Uom"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        Me.GridColumn5.Width = 50
        '
        'GridColumn101
        '
        Me.GridColumn101.Caption = "IsBaseUom"
        Me.GridColumn101.FieldName = "IsBaseUom"
        Me.GridColumn101.Name = "GridColumn101"
        Me.GridColumn101.OptionsColumn.AllowEdit = False
        '
        'GridColumn102
        '
        Me.GridColumn102.Caption = "Base Uom"
        Me.GridColumn102.FieldName = "BaseUom"
        Me.GridColumn102.Name = "GridColumn102"
        Me.GridColumn102.OptionsColumn.AllowEdit = False
        '
        'GridColumn103
        '
        Me.GridColumn103.Caption = "Operator"
        Me.GridColumn103.FieldName = "Operator"
        Me.GridColumn103.Name = "GridColumn103"
        Me.GridColumn103.OptionsColumn.AllowEdit = False
        '
        'GridColumn104
        '
        Me.GridColumn104.Caption = "Conversion Rate"
        Me.GridColumn104.FieldName = "Conversion_Rate"
        Me.GridColumn104.Name = "GridColumn104"
        Me.GridColumn104.OptionsColumn.AllowEdit = False
        '
        'GridColumn105
        '
        Me.GridColumn105.Caption = "Uom Price"
        Me.GridColumn105.FieldName = "UomPrice"
        Me.GridColumn105.Name = "GridColumn105"
        Me.GridColumn105.OptionsColumn.AllowEdit = False
        '
        'GridColumn106
        '
        Me.GridColumn106.Caption = "POS Price"
        Me.GridColumn106.FieldName = "POSPrice"
        Me.GridColumn106.Name = "GridColumn106"
        Me.GridColumn106.OptionsColumn.AllowEdit = False
        '
        'GridColumn107
        '
        Me.GridColumn107.Caption = "Category"
        Me.GridColumn107.FieldName = "Category"
        Me.GridColumn107.Name = "GridColumn107"
        Me.GridColumn107.OptionsColumn.AllowEdit = False
        '
        'GridColumn108
        '
        Me.GridColumn108.Caption = "Price 1"
        Me.GridColumn108.FieldName = "Price1"
        Me.GridColumn108.Name = "GridColumn108"
        Me.GridColumn108.OptionsColumn.AllowEdit = False
        '
        'GridColumn109
        '
        Me.GridColumn109.Caption = "Price 2"
        Me.GridColumn109.FieldName = "Price2"
        Me.GridColumn109.Name = "GridColumn109"
        Me.GridColumn109.OptionsColumn.AllowEdit = False
        '
        'GridColumn110
        '
        Me.GridColumn110.Caption = "Price 3"
        Me.GridColumn110.FieldName = "Price3"
        Me.GridColumn110.Name = "GridColumn110"
        Me.GridColumn110.OptionsColumn.AllowEdit = False
        '
        'GridColumn111
        '
        Me.GridColumn111.Caption = "Price 4"
        Me.GridColumn111.FieldName = "Price4"
        Me.GridColumn111.Name = "GridColumn111"
        Me.GridColumn111.OptionsColumn.AllowEdit = False
        '
        'GridColumn112
        '
        Me.GridColumn112.Caption = "Price 5"
        Me.GridColumn112.FieldName = "Price5"
        Me.GridColumn112.Name = "GridColumn112"
        Me.GridColumn112.OptionsColumn.AllowEdit = False
        '
        'GridColumn113
        '
        Me.GridColumn113.Caption = "Margin"
        Me.GridColumn113.FieldName = "Margin"
        Me.GridColumn113.Name = "GridColumn113"
        Me.GridColumn113.OptionsColumn.AllowEdit = False
        '
        'GridColumn114
        '
        Me.GridColumn114.Caption = "Minimum Qty"
        Me.GridColumn114.FieldName = "MinimumQty"
        Me.GridColumn114.Name = "GridColumn114"
        Me.GridColumn114.OptionsColumn.AllowEdit = False
        '
        'GridColumn115
        '
        Me.GridColumn115.Caption = "ReOrder Qty"
        Me.GridColumn115.FieldName = "ReOrderQty"
        Me.GridColumn115.Name = "GridColumn115"
        Me.GridColumn115.OptionsColumn.AllowEdit = False
        '
        'GridColumn116
        '
        Me.GridColumn116.Caption = "Balance Qty"
        Me.GridColumn116.FieldName = "BalanceQty"
        Me.GridColumn116.Name = "GridColumn116"
        Me.GridColumn116.OptionsColumn.AllowEdit = False
        '
        'GridColumn117
        '
        Me.GridColumn117.Caption = "Grp"
        Me.GridColumn117.FieldName = "Grp"
        Me.GridColumn117.Name = "GridColumn117"
        Me.GridColumn117.OptionsColumn.AllowEdit = False
        '
        'GridColumn118
        '
        Me.GridColumn118.Caption = "Brand"
        Me.GridColumn118.FieldName = "Brand"
        Me.GridColumn118.Name = "GridColumn118"
        Me.GridColumn118.OptionsColumn.AllowEdit = False
        '
        'GridColumn119
        '
        Me.GridColumn119.Caption = "Sales Account"
        Me.GridColumn119.FieldName = "SalesAccount"
        Me.GridColumn119.Name = "GridColumn119"
        Me.GridColumn119.OptionsColumn.AllowEdit = False
        '
        'GridColumn120
        '
        Me.GridColumn120.Caption = "Sales Return"
        Me.GridColumn120.FieldName = "SalesReturn"
        Me.GridColumn120.Name = "GridColumn120"
        Me.GridColumn120.OptionsColumn.AllowEdit = False
        '
        'GridColumn121
        '
        Me.GridColumn121.Caption = "Colour"
        Me.GridColumn121.FieldName = "Colour"
        Me.GridColumn121.Name = "GridColumn121"
        Me.GridColumn121.OptionsColumn.AllowEdit = False
        '
        'GridColumn122
        '
        Me.GridColumn122.Caption = "Sizes"
        Me.GridColumn122.FieldName = "Sizes"
        Me.GridColumn122.Name = "GridColumn122"
        Me.GridColumn122.OptionsColumn.AllowEdit = False
        '
        'GridColumn123
        '
        Me.GridColumn123.Caption = "Minimum Price"
        Me.GridColumn123.FieldName = "MinimumPrice"
        Me.GridColumn123.Name = "GridColumn123"
        Me.GridColumn123.OptionsColumn.AllowEdit = False
        '
        'GridColumn124
        '
        Me.GridColumn124.Caption = "Uom Points"
        Me.GridColumn124.FieldName = "UomPoints"
        Me.GridColumn124.Name = "GridColumn124"
        Me.GridColumn124.OptionsColumn.AllowEdit = False
        '
        'GridColumn125
        '
        Me.GridColumn125.Caption = "Uom Redeem Points"
        Me.GridColumn125.FieldName = "UomRedeemPoints"
        Me.GridColumn125.Name = "GridColumn125"
        Me.GridColumn125.OptionsColumn.AllowEdit = False
        '
        'GridColumn126
        '
        Me.GridColumn126.Caption = "POS Points"
        Me.GridColumn126.FieldName = "POSPoints"
        Me.GridColumn126.Name = "GridColumn126"
        Me.GridColumn126.OptionsColumn.AllowEdit = False
        '
        'GridColumn127
        '
        Me.GridColumn127.Caption = "POS Redeem Points"
        Me.GridColumn127.FieldName = "POSRedeemPoints"
        Me.GridColumn127.Name = "GridColumn127"
        Me.GridColumn127.OptionsColumn.AllowEdit = False
        '
        'GridColumn128
        '
        Me.GridColumn128.Caption = "ISBN"
        Me.GridColumn128.FieldName = "ISBN"
        Me.GridColumn128.Name = "GridColumn128"
        Me.GridColumn128.OptionsColumn.AllowEdit = False
        '
        'GridColumn129
        '
        Me.GridColumn129.Caption = "Pwp Date"
        Me.GridColumn129.FieldName = "PwpDate"
        Me.GridColumn129.Name = "GridColumn129"
        Me.GridColumn129.OptionsColumn.AllowEdit = False
        '
        'GridColumn130
        '
        Me.GridColumn130.Caption = "Pwp"
        Me.GridColumn130.FieldName = "Pwp"
        Me.GridColumn130.Name = "GridColumn130"
        Me.GridColumn130.OptionsColumn.AllowEdit = False
        '
        'GridColumn131
        '
        Me.GridColumn131.Caption = "Uom Pwp Amount"
        Me.GridColumn131.FieldName = "UomPwpAmount"
        Me.GridColumn131.Name = "GridColumn131"
        Me.GridColumn131.OptionsColumn.AllowEdit = False
        '
        'GridColumn132
        '
        Me.GridColumn132.Caption = "Uom Pwp Price"
        Me.GridColumn132.FieldName = "UomPwpPrice"
        Me.GridColumn132.Name = "GridColumn132"
        Me.GridColumn132.OptionsColumn.AllowEdit = False
        '
        'GridColumn133
        '
        Me.GridColumn133.Caption = "POS Pwp Amount"
        Me.GridColumn133.FieldName = "POSPwpAmount"
        Me.GridColumn133.Name = "GridColumn133"
        Me.GridColumn133.OptionsColumn.AllowEdit = False
        '
        'GridColumn134
        '
        Me.GridColumn134.Caption = "POS Pwp Price"
        Me.GridColumn134.FieldName = "POSPwpPrice"
        Me.GridColumn134.Name = "GridColumn134"
        Me.GridColumn134.OptionsColumn.AllowEdit = False
        '
        'GridColumn135
        '
        Me.GridColumn135.Caption = "Mix ID"
        Me.GridColumn135.FieldName = "MixID"
        Me.GridColumn135.Name = "GridColumn135"
        Me.GridColumn135.OptionsColumn.AllowEdit = False
        '
        'GridColumn136
        '
        Me.GridColumn136.Caption = "Disc Qty"
        Me.GridColumn136.FieldName = "DiscQty"
        Me.GridColumn136.Name = "GridColumn136"
        Me.GridColumn136.OptionsColumn.AllowEdit = False
        '
        'GridColumn137
        '
        Me.GridColumn137.Caption = "Discount"
        Me.GridColumn137.FieldName = "Discount"
        Me.GridColumn137.Name = "GridColumn137"
        Me.GridColumn137.OptionsColumn.AllowEdit = False
        '
        'GridColumn138
        '
        Me.GridColumn138.Caption = "Download Bal"
        Me.GridColumn138.FieldName = "DownloadBal"
        Me.GridColumn138.Name = "GridColumn138"
        Me.GridColumn138.OptionsColumn.AllowEdit = False
        '
        'GridColumn139
        '
        Me.GridColumn139.Caption = "Calc Bal"
        Me.GridColumn139.FieldName = "CalcBal"
        Me.GridColumn139.Name = "GridColumn139"
        Me.GridColumn139.OptionsColumn.AllowEdit = False
        '
        'GridColumn140
        '
        Me.GridColumn140.Caption = "UomIsFreeOne"
        Me.GridColumn140.FieldName = "UomIsFreeOne"
        Me.GridColumn140.Name = "GridColumn140"
        Me.GridColumn140.OptionsColumn.AllowEdit = False
        '
        'GridColumn141
        '
        Me.GridColumn141.Caption = "POSIsFreeOne"
        Me.GridColumn141.FieldName = "POSIsFreeOne"
        Me.GridColumn141.Name = "GridColumn141"
        Me.GridColumn141.OptionsColumn.AllowEdit = False
        '
        'GridColumn142
        '
        Me.GridColumn142.Caption = "Promo Price"
        Me.GridColumn142.FieldName = "PromoPrice"
        Me.GridColumn142.Name = "GridColumn142"
        Me.GridColumn142.OptionsColumn.AllowEdit = False
        '
        'GridColumn143
        '
        Me.GridColumn143.Caption = "Promo Start Time"
        Me.GridColumn143.FieldName = "PromoStaTime"
        Me.GridColumn143.Name = "GridColumn143"
        Me.GridColumn143.OptionsColumn.AllowEdit = False
        '
        'GridColumn144
        '
        Me.GridColumn144.Caption = "Promo End Time"
        Me.GridColumn144.FieldName = "PromoEndTime"
        Me.GridColumn144.Name = "GridColumn144"
        Me.GridColumn144.OptionsColumn.AllowEdit = False
        '
        'GridColumn145
        '
        Me.GridColumn145.Caption = "IsSerial"
        Me.GridColumn145.FieldName = "IsSerial"
        Me.GridColumn145.Name = "GridColumn145"
        Me.GridColumn145.OptionsColumn.AllowEdit = False
        '
        'GridColumn146
        '
        Me.GridColumn146.Caption = "IsWeightItem"
        Me.GridColumn146.FieldName = "IsWeightItem"
        Me.GridColumn146.Name = "GridColumn146"
        Me.GridColumn146.OptionsColumn.AllowEdit = False
        '
        'GridColumn147
        '
        Me.GridColumn147.Caption = "Stock Start Date"
        Me.GridColumn147.FieldName = "StkStaDate"
        Me.GridColumn147.Name = "GridColumn147"
        Me.GridColumn147.OptionsColumn.AllowEdit = False
        '
        'GridColumn148
        '
        Me.GridColumn148.Caption = "Pwp End Date"
        Me.GridColumn148.FieldName = "PwpEndDate"
        Me.GridColumn148.Name = "GridColumn148"
        Me.GridColumn148.OptionsColumn.AllowEdit = False
        '
        'GridColumn149
        '
        Me.GridColumn149.Caption = "GridColumn54"
        Me.GridColumn149.FieldName = "FreeStaDate"
        Me.GridColumn149.Name = "GridColumn149"
        Me.GridColumn149.OptionsColumn.AllowEdit = False
        '
        'GridColumn150
        '
        Me.GridColumn150.Caption = "Free End Date"
        Me.GridColumn150.FieldName = "FreeEndDate"
        Me.GridColumn150.Name = "GridColumn150"
        Me.GridColumn150.OptionsColumn.AllowEdit = False
        '
        'GridColumn151
        '
        Me.GridColumn151.Caption = "ChPriceExc"
        Me.GridColumn151.FieldName = "ChPriceExc"
        Me.GridColumn151.Name = "GridColumn151"
        Me.GridColumn151.OptionsColumn.AllowEdit = False
        '
        'GridColumn152
        '
        Me.GridColumn152.Caption = "Counter"
        Me.GridColumn152.FieldName = "Counter"
        Me.GridColumn152.Name = "GridColumn152"
        Me.GridColumn152.OptionsColumn.AllowEdit = False
        '
        'GridColumn153
        '
        Me.GridColumn153.Caption = "Edit Date"
        Me.GridColumn153.FieldName = "EditDate"
        Me.GridColumn153.Name = "GridColumn153"
        Me.GridColumn153.OptionsColumn.AllowEdit = False
        '
        'GridColumn154
        '
        Me.GridColumn154.Caption = "Mix Start Date"
        Me.GridColumn154.FieldName = "MixStaDate"
        Me.GridColumn154.Name = "GridColumn154"
        Me.GridColumn154.OptionsColumn.AllowEdit = False
        '
        'GridColumn155
        '
        Me.GridColumn155.Caption = "Mix End Date"
        Me.GridColumn155.FieldName = "MixEndDate"
        Me.GridColumn155.Name = "GridColumn155"
        Me.GridColumn155.OptionsColumn.AllowEdit = False
        '
        'GridColumn156
        '
        Me.GridColumn156.Caption = "Mix No Of Item"
        Me.GridColumn156.FieldName = "MixNoOfItem"
        Me.GridColumn156.Name = "GridColumn156"
        Me.GridColumn156.OptionsColumn.AllowEdit = False
        '
        'GridColumn157
        '
        Me.GridColumn157.Caption = "Mix Discount"
        Me.GridColumn157.FieldName = "MixDiscount"
        Me.GridColumn157.Name = "GridColumn157"
        Me.GridColumn157.OptionsColumn.AllowEdit = False
        '
        'GridColumn158
        '
        Me.GridColumn158.Caption = "Picture Path"
        Me.GridColumn158.FieldName = "PicturePath"
        Me.GridColumn158.Name = "GridColumn158"
        Me.GridColumn158.OptionsColumn.AllowEdit = False
        '
        'GridColumn159
        '
        Me.GridColumn159.Caption = "Tax"
        Me.GridColumn159.FieldName = "Tax"
        Me.GridColumn159.Name = "GridColumn159"
        Me.GridColumn159.OptionsColumn.AllowEdit = False
        '
        'GridColumn160
        '
        Me.GridColumn160.Caption = "Article No"
        Me.GridColumn160.FieldName = "ArticleNo"
        Me.GridColumn160.Name = "GridColumn160"
        Me.GridColumn160.OptionsColumn.AllowEdit = False
        '
        'GridColumn161
        '
        Me.GridColumn161.Caption = "DiscQtyIsValue"
        Me.GridColumn161.FieldName = "DiscQtyIsValue"
        Me.GridColumn161.Name = "GridColumn161"
        Me.GridColumn161.OptionsColumn.AllowEdit = False
        '
        'GridColumn162
        '
        Me.GridColumn162.Caption = "Active"
        Me.GridColumn162.FieldName = "Active"
        Me.GridColumn162.Name = "GridColumn162"
        Me.GridColumn162.OptionsColumn.AllowEdit = False
        '
        'GridColumn163
        '
        Me.GridColumn163.Caption = "Next Modifier Group"
        Me.GridColumn163.FieldName = "NextModifierGroup"
        Me.GridColumn163.Name = "GridColumn163"
        Me.GridColumn163.OptionsColumn.AllowEdit = False
        '
        'GridColumn164
        '
        Me.GridColumn164.Caption = "Create By"
        Me.GridColumn164.FieldName = "CreateBy"
        Me.GridColumn164.Name = "GridColumn164"
        Me.GridColumn164.OptionsColumn.AllowEdit = False
        '
        'GridColumn165
        '
        Me.GridColumn165.Caption = "Edit By"
        Me.GridColumn165.FieldName = "EditBy"
        Me.GridColumn165.Name = "GridColumn165"
        Me.GridColumn165.OptionsColumn.AllowEdit = False
        '
        'GridColumn166
        '
        Me.GridColumn166.Caption = "Create Date"
        Me.GridColumn166.FieldName = "CreateDate"
        Me.GridColumn166.Name = "GridColumn166"
        Me.GridColumn166.OptionsColumn.AllowEdit = False
        '
        'GridColumn167
        '
        Me.GridColumn167.Caption = "IsFromICenter"
        Me.GridColumn167.FieldName = "IsFromICenter"
        Me.GridColumn167.Name = "GridColumn167"
        Me.GridColumn167.OptionsColumn.AllowEdit = False
        '
        'GridColumn168
        '
        Me.GridColumn168.Caption = "IsStkGiveFreeDiffItem"
        Me.GridColumn168.FieldName = "IsStkGiveFreeDiffItem"
        Me.GridColumn168.Name = "GridColumn168"
        Me.GridColumn168.OptionsColumn.AllowEdit = False
        '
        'GridColumn169
        '
        Me.GridColumn169.Caption = "IsFreeDiffItem"
        Me.GridColumn169.FieldName = "IsFreeDiffItem"
        Me.GridColumn169.Name = "GridColumn169"
        Me.GridColumn169.OptionsColumn.AllowEdit = False
        '
        'GridColumn170
        '
        Me.GridColumn170.Caption = "FreeDiffItemStaDate"
        Me.GridColumn170.FieldName = "FreeDiffItemStaDate"
        Me.GridColumn170.Name = "GridColumn170"
        Me.GridColumn170.OptionsColumn.AllowEdit = False
        '
        'GridColumn171
        '
        Me.GridColumn171.Caption = "FreeDiffItemEndDate"
        Me.GridColumn171.FieldName = "FreeDiffItemEndDate"
        Me.GridColumn171.Name = "GridColumn171"
        Me.GridColumn171.OptionsColumn.AllowEdit = False
        '
        'GridColumn172
        '
        Me.GridColumn172.Caption = "GiveFreeDiffItemStaDate"
        Me.GridColumn172.FieldName = "GiveFreeDiffItemStaDate"
        Me.GridColumn172.Name = "GridColumn172"
        Me.GridColumn172.OptionsColumn.AllowEdit = False
        '
        'GridColumn173
        '
        Me.GridColumn173.Caption = "GiveFreeDiffItemEndDate"
        Me.GridColumn173.FieldName = "GiveFreeDiffItemEndDate"
        Me.GridColumn173.Name = "GridColumn173"
        Me.GridColumn173.OptionsColumn.AllowEdit = False
        '
        'GridColumn174
        '
        Me.GridColumn174.Caption = "RangeDiscStaDate"
        Me.GridColumn174.FieldName = "RangeDiscStaDate"
        Me.GridColumn174.Name = "GridColumn174"
        Me.GridColumn174.OptionsColumn.AllowEdit = False
        '
        'GridColumn175
        '
        Me.GridColumn175.Caption = "RangeDiscEndDate"
        Me.GridColumn175.FieldName = "RangeDiscEndDate"
        Me.GridColumn175.Name = "GridColumn175"
        Me.GridColumn175.OptionsColumn.AllowEdit = False
        '
        'GridColumn176
        '
        Me.GridColumn176.Caption = "IsRangeDisc"
        Me.GridColumn176.FieldName = "IsRangeDisc"
        Me.GridColumn176.Name = "GridColumn176"
        Me.GridColumn176.OptionsColumn.AllowEdit = False
        '
        'GridColumn177
        '
        Me.GridColumn177.Caption = "sIsGSTCom"
        Me.GridColumn177.FieldName = "sIsGSTCom"
        Me.GridColumn177.Name = "GridColumn177"
        Me.GridColumn177.OptionsColumn.AllowEdit = False
        '
        'GridColumn178
        '
        Me.GridColumn178.Caption = "NotAllowDiscount"
        Me.GridColumn178.FieldName = "NotAllowDiscount"
        Me.GridColumn178.Name = "GridColumn178"
        Me.GridColumn178.OptionsColumn.AllowEdit = False
        '
        'GridColumn179
        '
        Me.GridColumn179.Caption = "AcGstTaxCodeSupply"
        Me.GridColumn179.FieldName = "AcGstTaxCodeSupply"
        Me.GridColumn179.Name = "GridColumn179"
        Me.GridColumn179.OptionsColumn.AllowEdit = False
        '
        'GridColumn180
        '
        Me.GridColumn180.Caption = "IsEnableServiceCharge"
        Me.GridColumn180.FieldName = "IsEnableServiceCharge"
        Me.GridColumn180.Name = "GridColumn180"
        Me.GridColumn180.OptionsColumn.AllowEdit = False
        '
        'GridColumn181
        '
        Me.GridColumn181.Caption = "Printer Group"
        Me.GridColumn181.FieldName = "PrinterGroup"
        Me.GridColumn181.Name = "GridColumn181"
        Me.GridColumn181.OptionsColumn.AllowEdit = False
        '
        'GridColumn182
        '
        Me.GridColumn182.Caption = "StockPrice2IsGSTInclusive"
        Me.GridColumn182.FieldName = "StockPrice2IsGSTInclusive"
        Me.GridColumn182.Name = "GridColumn182"
        Me.GridColumn182.OptionsColumn.AllowEdit = False
        '
        'GridColumn183
        '
        Me.GridColumn183.Caption = "StockPrice3IsGSTInclusive"
        Me.GridColumn183.FieldName = "StockPrice3IsGSTInclusive"
        Me.GridColumn183.Name = "GridColumn183"
        Me.GridColumn183.OptionsColumn.AllowEdit = False
        '
        'GridColumn184
        '
        Me.GridColumn184.Caption = "StockPrice4IsGSTInclusive"
        Me.GridColumn184.FieldName = "StockPrice4IsGSTInclusive"
        Me.GridColumn184.Name = "GridColumn184"
        Me.GridColumn184.OptionsColumn.AllowEdit = False
        '
        'GridColumn185
        '
        Me.GridColumn185.Caption = "StockPrice5IsGSTInclusive"
        Me.GridColumn185.FieldName = "StockPrice5IsGSTInclusive"
        Me.GridColumn185.Name = "GridColumn185"
        Me.GridColumn185.OptionsColumn.AllowEdit = False
        '
        'GridColumn186
        '
        Me.GridColumn186.Caption = "StockIsOpenQuantity"
        Me.GridColumn186.FieldName = "StockIsOpenQuantity"
        Me.GridColumn186.Name = "GridColumn186"
        Me.GridColumn186.OptionsColumn.AllowEdit = False
        '
        'GridColumn187
        '
        Me.GridColumn187.Caption = "StockIsSerialNumber"
        Me.GridColumn187.FieldName = "StockIsSerialNumber"
        Me.GridColumn187.Name = "GridColumn187"
        Me.GridColumn187.OptionsColumn.AllowEdit = False
        '
        'GridColumn188
        '
        Me.GridColumn188.Caption = "AcTaxIDSupplySST"
        Me.GridColumn188.FieldName = "AcTaxIDSupplySST"
        Me.GridColumn188.Name = "GridColumn188"
        Me.GridColumn188.OptionsColumn.AllowEdit = False
        '
        'GridColumn189
        '
        Me.GridColumn189.Caption = "Brand Desc"
        Me.GridColumn189.FieldName = "BrandDesc"
        Me.GridColumn189.Name = "GridColumn189"
        Me.GridColumn189.OptionsColumn.AllowEdit = False
        '
        'GridColumn190
        '
        Me.GridColumn190.Caption = "Grp Desc"
        Me.GridColumn190.FieldName = "GrpDesc"
        Me.GridColumn190.Name = "GridColumn190"
        Me.GridColumn190.OptionsColumn.AllowEdit = False
        '
        'GridColumn191
        '
        Me.GridColumn191.Caption = "Category Desc"
        Me.GridColumn191.FieldName = "CateDesc"
        Me.GridColumn191.Name = "GridColumn191"
        Me.GridColumn191.OptionsColumn.AllowEdit = False
        '
        'GridColumn192
        '
        Me.GridColumn192.Caption = "Colour Desc"
        Me.GridColumn192.FieldName = "ColourDesc"
        Me.GridColumn192.Name = "GridColumn192"
        Me.GridColumn192.OptionsColumn.AllowEdit = False
        '
        'GridColumn193
        '
        Me.GridColumn193.Caption = "Sizes Desc"
        Me.GridColumn193.FieldName = "SizesDesc"
        Me.GridColumn193.Name = "GridColumn193"
        Me.GridColumn193.OptionsColumn.AllowEdit = False
        '
        'GridColumn194
        '
        Me.GridColumn194.Caption = "GSTTaxPercent"
        Me.GridColumn194.FieldName = "GSTTaxPercent"
        Me.GridColumn194.Name = "GridColumn194"
        Me.GridColumn194.OptionsColumn.AllowEdit = False
        '
        'GridColumn195
        '
        Me.GridColumn195.Caption = "SSTTaxPercent"
        Me.GridColumn195.FieldName = "SSTTaxPercent"
        Me.GridColumn195.Name = "GridColumn195"
        Me.GridColumn195.OptionsColumn.AllowEdit = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(425, 38)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(87, 315)
        Me.TableLayoutPanel2.TabIndex = 91
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlAdd)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRemove)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 40)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(8, 8, 8, 50)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(81, 234)
        Me.FlowLayoutPanel1.TabIndex = 88
        '
        'pnlAdd
        '
        Me.pnlAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.pnlAdd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlAdd.Appearance.Options.UseBackColor = True
        Me.pnlAdd.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlAdd.Controls.Add(Me.btnAdd)
        Me.pnlAdd.Location = New System.Drawing.Point(11, 11)
        Me.pnlAdd.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(70, 80)
        Me.pnlAdd.TabIndex = 88
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.Appearance.Options.UseTextOptions = True
        Me.btnAdd.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAdd.ImageOptions.Image = CType(resources.GetObject("btnAdd.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAdd.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAdd.Location = New System.Drawing.Point(0, 0)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnAdd.Size = New System.Drawing.Size(70, 80)
        Me.btnAdd.TabIndex = 87
        Me.btnAdd.Text = "Add"
        Me.btnAdd.ToolTip = "Add"
        '
        'pnlRemove
        '
        Me.pnlRemove.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlRemove.Appearance.Options.UseBackColor = True
        Me.pnlRemove.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRemove.Controls.Add(Me.btnRemove)
        Me.pnlRemove.Location = New System.Drawing.Point(11, 99)
        Me.pnlRemove.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlRemove.Name = "pnlRemove"
        Me.pnlRemove.Size = New System.Drawing.Size(70, 80)
        Me.pnlRemove.TabIndex = 89
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemove.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnRemove.Appearance.Options.UseBackColor = True
        Me.btnRemove.Appearance.Options.UseFont = True
        Me.btnRemove.Appearance.Options.UseForeColor = True
        Me.btnRemove.Appearance.Options.UseTextOptions = True
        Me.btnRemove.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnRemove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRemove.ImageOptions.Image = My.Resources.Resources.icons8_rewind_button_round_48_orange
        Me.btnRemove.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnRemove.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemove.Location = New System.Drawing.Point(0, 0)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnRemove.Size = New System.Drawing.Size(70, 80)
        Me.btnRemove.TabIndex = 87
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.ToolTip = "Remove"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(144, 25)
        Me.LabelControl1.TabIndex = 40
        Me.LabelControl1.Text = "Search Results:"
        '
        'dgSearch
        '
        Me.dgSearch.ContextMenuStrip = Me.cmsGrid
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.Location = New System.Drawing.Point(3, 38)
        Me.dgSearch.MainView = Me.GridSearch
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.Size = New System.Drawing.Size(416, 315)
        Me.dgSearch.TabIndex = 34
        Me.dgSearch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridSearch})
        '
        'GridSearch
        '
        Me.GridSearch.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridSearch.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridSearch.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridSearch.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridSearch.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridSearch.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridSearch.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridSearch.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridSearch.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridSearch.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridSearch.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridSearch.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridSearch.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridSearch.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridSearch.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridSearch.Appearance.Empty.Options.UseBackColor = True
        Me.GridSearch.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridSearch.Appearance.EvenRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridSearch.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridSearch.Appearance.EvenRow.Options.UseFont = True
        Me.GridSearch.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridSearch.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridSearch.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridSearch.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridSearch.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridSearch.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridSearch.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridSearch.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridSearch.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridSearch.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridSearch.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridSearch.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridSearch.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridSearch.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridSearch.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridSearch.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridSearch.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridSearch.Appearance.FocusedCell.Options.UseFont = True
        Me.GridSearch.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridSearch.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridSearch.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridSearch.Appearance.FocusedRow.Options.UseFont = True
        Me.GridSearch.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridSearch.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridSearch.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridSearch.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridSearch.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridSearch.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridSearch.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridSearch.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridSearch.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridSearch.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridSearch.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridSearch.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridSearch.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridSearch.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridSearch.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridSearch.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridSearch.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridSearch.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridSearch.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridSearch.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridSearch.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridSearch.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridSearch.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridSearch.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridSearch.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridSearch.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridSearch.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridSearch.Appearance.GroupRow.Options.UseFont = True
        Me.GridSearch.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridSearch.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridSearch.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridSearch.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridSearch.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.GridSearch.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridSearch.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridSearch.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridSearch.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridSearch.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridSearch.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridSearch.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridSearch.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridSearch.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridSearch.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridSearch.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridSearch.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridSearch.Appearance.HotTrackedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridSearch.Appearance.HotTrackedRow.Options.UseFont = True
        Me.GridSearch.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridSearch.Appearance.OddRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridSearch.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.OddRow.Options.UseBackColor = True
        Me.GridSearch.Appearance.OddRow.Options.UseFont = True
        Me.GridSearch.Appearance.OddRow.Options.UseForeColor = True
        Me.GridSearch.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridSearch.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridSearch.Appearance.Preview.Options.UseBackColor = True
        Me.GridSearch.Appearance.Preview.Options.UseForeColor = True
        Me.GridSearch.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridSearch.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridSearch.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.Row.Options.UseBackColor = True
        Me.GridSearch.Appearance.Row.Options.UseFont = True
        Me.GridSearch.Appearance.Row.Options.UseForeColor = True
        Me.GridSearch.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridSearch.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridSearch.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridSearch.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GridSearch.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridSearch.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridSearch.Appearance.SelectedRow.Options.UseFont = True
        Me.GridSearch.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridSearch.Appearance.TopNewRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridSearch.Appearance.TopNewRow.Options.UseFont = True
        Me.GridSearch.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridSearch.Appearance.VertLine.Options.UseBackColor = True
        Me.GridSearch.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBarcode, Me.colCode, Me.colDescription, Me.colDescription1, Me.colUom, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn35, Me.GridColumn34, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.GridColumn85, Me.GridColumn86, Me.GridColumn87, Me.GridColumn88, Me.GridColumn89, Me.GridColumn90, Me.GridColumn91, Me.GridColumn92, Me.GridColumn93, Me.GridColumn94, Me.GridColumn95, Me.GridColumn96, Me.GridColumn97, Me.GridColumn98, Me.GridColumn99, Me.GridColumn100})
        Me.GridSearch.GridControl = Me.dgSearch
        Me.GridSearch.Name = "GridSearch"
        Me.GridSearch.OptionsBehavior.Editable = False
        Me.GridSearch.OptionsCustomization.AllowFilter = False
        Me.GridSearch.OptionsCustomization.AllowGroup = False
        Me.GridSearch.OptionsLayout.StoreDataSettings = False
        Me.GridSearch.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridSearch.OptionsSelection.MultiSelect = True
        Me.GridSearch.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridSearch.OptionsView.AllowHtmlDrawGroups = False
        Me.GridSearch.OptionsView.EnableAppearanceEvenRow = True
        Me.GridSearch.OptionsView.EnableAppearanceOddRow = True
        Me.GridSearch.OptionsView.RowAutoHeight = True
        Me.GridSearch.OptionsView.ShowAutoFilterRow = True
        Me.GridSearch.OptionsView.ShowGroupPanel = False
        Me.GridSearch.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridSearch.OptionsView.ShowIndicator = False
        Me.GridSearch.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridSearch.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridSearch.PaintStyleName = "WindowsXP"
        Me.GridSearch.RowHeight = 40
        '
        'colBarcode
        '
        Me.colBarcode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.colBarcode.AppearanceHeader.Options.UseFont = True
        Me.colBarcode.Caption = "Barcode"
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        Me.colBarcode.Visible = True
        Me.colBarcode.VisibleIndex = 1
        '
        'colCode
        '
        Me.colCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.colCode.AppearanceHeader.Options.UseFont = True
        Me.colCode.Caption = "Code"
        Me.colCode.FieldName = "Code"
        Me.colCode.Name = "colCode"
        Me.colCode.OptionsColumn.AllowEdit = False
        Me.colCode.Visible = True
        Me.colCode.VisibleIndex = 2
        '
        'colDescription
        '
        Me.colDescription.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.colDescription.AppearanceHeader.Options.UseFont = True
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 3
        '
        'colDescription1
        '
        Me.colDescription1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.colDescription1.AppearanceHeader.Options.UseFont = True
        Me.colDescription1.Caption = "Description 1"
        Me.colDescription1.FieldName = "Description1"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.OptionsColumn.AllowEdit = False
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 4
        '
        'colUom
        '
        Me.colUom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.colUom.AppearanceHeader.Options.UseFont = True
        Me.colUom.Caption = "UOM"
        Me.colUom.FieldName = "Uom"
        Me.colUom.Name = "colUom"
        Me.colUom.OptionsColumn.AllowEdit = False
        Me.colUom.Visible = True
        Me.colUom.VisibleIndex = 5
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "IsBaseUom"
        Me.GridColumn6.FieldName = "IsBaseUom"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Base Uom"
        Me.GridColumn7.FieldName = "BaseUom"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Operator"
        Me.GridColumn8.FieldName = "Operator"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Conversion Rate"
        Me.GridColumn9.FieldName = "Conversion_Rate"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Uom Price"
        Me.GridColumn10.FieldName = "UomPrice"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "POS Price"
        Me.GridColumn11.FieldName = "POSPrice"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Category"
        Me.GridColumn12.FieldName = "Category"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Price 1"
        Me.GridColumn13.FieldName = "Price1"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Price 2"
        Me.GridColumn14.FieldName = "Price2"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Price 3"
        Me.GridColumn15.FieldName = "Price3"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Price 4"
        Me.GridColumn16.FieldName = "Price4"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Price 5"
        Me.GridColumn17.FieldName = "Price5"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Margin"
        Me.GridColumn18.FieldName = "Margin"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Minimum Qty"
        Me.GridColumn19.FieldName = "MinimumQty"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "ReOrder Qty"
        Me.GridColumn20.FieldName = "ReOrderQty"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Balance Qty"
        Me.GridColumn21.FieldName = "BalanceQty"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Grp"
        Me.GridColumn22.FieldName = "Grp"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Brand"
        Me.GridColumn23.FieldName = "Brand"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Sales Account"
        Me.GridColumn24.FieldName = "SalesAccount"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Sales Return"
        Me.GridColumn25.FieldName = "SalesReturn"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Colour"
        Me.GridColumn26.FieldName = "Colour"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Sizes"
        Me.GridColumn27.FieldName = "Sizes"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Minimum Price"
        Me.GridColumn28.FieldName = "MinimumPrice"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Uom Points"
        Me.GridColumn29.FieldName = "UomPoints"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Uom Redeem Points"
        Me.GridColumn30.FieldName = "UomRedeemPoints"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "POS Points"
        Me.GridColumn31.FieldName = "POSPoints"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "POS Redeem Points"
        Me.GridColumn32.FieldName = "POSRedeemPoints"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "ISBN"
        Me.GridColumn33.FieldName = "ISBN"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Pwp Date"
        Me.GridColumn35.FieldName = "PwpDate"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Pwp"
        Me.GridColumn34.FieldName = "Pwp"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Uom Pwp Amount"
        Me.GridColumn36.FieldName = "UomPwpAmount"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Uom Pwp Price"
        Me.GridColumn37.FieldName = "UomPwpPrice"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "POS Pwp Amount"
        Me.GridColumn38.FieldName = "POSPwpAmount"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "POS Pwp Price"
        Me.GridColumn39.FieldName = "POSPwpPrice"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Mix ID"
        Me.GridColumn40.FieldName = "MixID"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Disc Qty"
        Me.GridColumn41.FieldName = "DiscQty"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Discount"
        Me.GridColumn42.FieldName = "Discount"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Download Bal"
        Me.GridColumn43.FieldName = "DownloadBal"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Calc Bal"
        Me.GridColumn44.FieldName = "CalcBal"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "UomIsFreeOne"
        Me.GridColumn45.FieldName = "UomIsFreeOne"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "POSIsFreeOne"
        Me.GridColumn46.FieldName = "POSIsFreeOne"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Promo Price"
        Me.GridColumn47.FieldName = "PromoPrice"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Promo Start Time"
        Me.GridColumn48.FieldName = "PromoStaTime"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Promo End Time"
        Me.GridColumn49.FieldName = "PromoEndTime"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "IsSerial"
        Me.GridColumn50.FieldName = "IsSerial"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.OptionsColumn.AllowEdit = False
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "IsWeightItem"
        Me.GridColumn51.FieldName = "IsWeightItem"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Stock Start Date"
        Me.GridColumn52.FieldName = "StkStaDate"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.AllowEdit = False
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Pwp End Date"
        Me.GridColumn53.FieldName = "PwpEndDate"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Free Start Date"
        Me.GridColumn54.FieldName = "FreeStaDate"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.OptionsColumn.AllowEdit = False
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Free End Date"
        Me.GridColumn55.FieldName = "FreeEndDate"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "ChPriceExc"
        Me.GridColumn56.FieldName = "ChPriceExc"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Counter"
        Me.GridColumn57.FieldName = "Counter"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowEdit = False
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Edit Date"
        Me.GridColumn58.FieldName = "EditDate"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.AllowEdit = False
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Mix Start Date"
        Me.GridColumn59.FieldName = "MixStaDate"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.AllowEdit = False
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Mix End Date"
        Me.GridColumn60.FieldName = "MixEndDate"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Mix No Of Item"
        Me.GridColumn61.FieldName = "MixNoOfItem"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowEdit = False
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Mix Discount"
        Me.GridColumn62.FieldName = "MixDiscount"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Picture Path"
        Me.GridColumn63.FieldName = "PicturePath"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Tax"
        Me.GridColumn64.FieldName = "Tax"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Article No"
        Me.GridColumn65.FieldName = "ArticleNo"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "DiscQtyIsValue"
        Me.GridColumn66.FieldName = "DiscQtyIsValue"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Active"
        Me.GridColumn67.FieldName = "Active"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.OptionsColumn.AllowEdit = False
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Next Modifier Group"
        Me.GridColumn68.FieldName = "NextModifierGroup"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowEdit = False
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Create By"
        Me.GridColumn69.FieldName = "CreateBy"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowEdit = False
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "Edit By"
        Me.GridColumn70.FieldName = "EditBy"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowEdit = False
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "Create Date"
        Me.GridColumn71.FieldName = "CreateDate"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowEdit = False
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "IsFromICenter"
        Me.GridColumn72.FieldName = "IsFromICenter"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowEdit = False
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "IsStkGiveFreeDiffItem"
        Me.GridColumn73.FieldName = "IsStkGiveFreeDiffItem"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowEdit = False
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "IsFreeDiffItem"
        Me.GridColumn74.FieldName = "IsFreeDiffItem"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowEdit = False
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "FreeDiffItemStaDate"
        Me.GridColumn75.FieldName = "FreeDiffItemStaDate"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.AllowEdit = False
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "FreeDiffItemEndDate"
        Me.GridColumn76.FieldName = "FreeDiffItemEndDate"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "GiveFreeDiffItemStaDate"
        Me.GridColumn77.FieldName = "GiveFreeDiffItemStaDate"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "GiveFreeDiffItemEndDate"
        Me.GridColumn78.FieldName = "GiveFreeDiffItemEndDate"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "RangeDiscStaDate"
        Me.GridColumn79.FieldName = "RangeDiscStaDate"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        '
        'GridColumn80
        '
        Me.GridColumn80.Caption = "RangeDiscEndDate"
        Me.GridColumn80.FieldName = "RangeDiscEndDate"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.OptionsColumn.AllowEdit = False
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "IsRangeDisc"
        Me.GridColumn81.FieldName = "IsRangeDisc"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "sIsGSTCom"
        Me.GridColumn82.FieldName = "sIsGSTCom"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.OptionsColumn.AllowEdit = False
        '
        'GridColumn83
        '
        Me.GridColumn83.Caption = "NotAllowDiscount"
        Me.GridColumn83.FieldName = "NotAllowDiscount"
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.OptionsColumn.AllowEdit = False
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "AcGstTaxCodeSupply"
        Me.GridColumn84.FieldName = "AcGstTaxCodeSupply"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        '
        'GridColumn85
        '
        Me.GridColumn85.Caption = "IsEnableServiceCharge"
        Me.GridColumn85.FieldName = "IsEnableServiceCharge"
        Me.GridColumn85.Name = "GridColumn85"
        Me.GridColumn85.OptionsColumn.AllowEdit = False
        '
        'GridColumn86
        '
        Me.GridColumn86.Caption = "Printer Group"
        Me.GridColumn86.FieldName = "PrinterGroup"
        Me.GridColumn86.Name = "GridColumn86"
        Me.GridColumn86.OptionsColumn.AllowEdit = False
        '
        'GridColumn87
        '
        Me.GridColumn87.Caption = "StockPrice2IsGSTInclusive"
        Me.GridColumn87.FieldName = "StockPrice2IsGSTInclusive"
        Me.GridColumn87.Name = "GridColumn87"
        Me.GridColumn87.OptionsColumn.AllowEdit = False
        '
        'GridColumn88
        '
        Me.GridColumn88.Caption = "StockPrice3IsGSTInclusive"
        Me.GridColumn88.FieldName = "StockPrice3IsGSTInclusive"
        Me.GridColumn88.Name = "GridColumn88"
        Me.GridColumn88.OptionsColumn.AllowEdit = False
        '
        'GridColumn89
        '
        Me.GridColumn89.Caption = "StockPrice4IsGSTInclusive"
        Me.GridColumn89.FieldName = "StockPrice4IsGSTInclusive"
        Me.GridColumn89.Name = "GridColumn89"
        Me.GridColumn89.OptionsColumn.AllowEdit = False
        '
        'GridColumn90
        '
        Me.GridColumn90.Caption = "StockPrice5IsGSTInclusive"
        Me.GridColumn90.FieldName = "StockPrice5IsGSTInclusive"
        Me.GridColumn90.Name = "GridColumn90"
        Me.GridColumn90.OptionsColumn.AllowEdit = False
        '
        'GridColumn91
        '
        Me.GridColumn91.Caption = "StockIsOpenQuantity"
        Me.GridColumn91.FieldName = "StockIsOpenQuantity"
        Me.GridColumn91.Name = "GridColumn91"
        Me.GridColumn91.OptionsColumn.AllowEdit = False
        '
        'GridColumn92
        '
        Me.GridColumn92.Caption = "StockIsSerialNumber"
        Me.GridColumn92.FieldName = "StockIsSerialNumber"
        Me.GridColumn92.Name = "GridColumn92"
        Me.GridColumn92.OptionsColumn.AllowEdit = False
        '
        'GridColumn93
        '
        Me.GridColumn93.Caption = "AcTaxIDSupplySST"
        Me.GridColumn93.FieldName = "AcTaxIDSupplySST"
        Me.GridColumn93.Name = "GridColumn93"
        Me.GridColumn93.OptionsColumn.AllowEdit = False
        '
        'GridColumn94
        '
        Me.GridColumn94.Caption = "Brand Desc"
        Me.GridColumn94.FieldName = "BrandDesc"
        Me.GridColumn94.Name = "GridColumn94"
        Me.GridColumn94.OptionsColumn.AllowEdit = False
        '
        'GridColumn95
        '
        Me.GridColumn95.Caption = "Grp Desc"
        Me.GridColumn95.FieldName = "GrpDesc"
        Me.GridColumn95.Name = "GridColumn95"
        Me.GridColumn95.OptionsColumn.AllowEdit = False
        '
        'GridColumn96
        '
        Me.GridColumn96.Caption = "Category Desc"
        Me.GridColumn96.FieldName = "CateDesc"
        Me.GridColumn96.Name = "GridColumn96"
        Me.GridColumn96.OptionsColumn.AllowEdit = False
        '
        'GridColumn97
        '
        Me.GridColumn97.Caption = "Colour Desc"
        Me.GridColumn97.FieldName = "ColourDesc"
        Me.GridColumn97.Name = "GridColumn97"
        Me.GridColumn97.OptionsColumn.AllowEdit = False
        '
        'GridColumn98
        '
        Me.GridColumn98.Caption = "Sizes Desc"
        Me.GridColumn98.FieldName = "SizesDesc"
        Me.GridColumn98.Name = "GridColumn98"
        Me.GridColumn98.OptionsColumn.AllowEdit = False
        '
        'GridColumn99
        '
        Me.GridColumn99.Caption = "GSTTaxPercent"
        Me.GridColumn99.FieldName = "GSTTaxPercent"
        Me.GridColumn99.Name = "GridColumn99"
        Me.GridColumn99.OptionsColumn.AllowEdit = False
        '
        'GridColumn100
        '
        Me.GridColumn100.Caption = "SSTTaxPercent"
        Me.GridColumn100.FieldName = "SSTTaxPercent"
        Me.GridColumn100.Name = "GridColumn100"
        Me.GridColumn100.OptionsColumn.AllowEdit = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(518, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(146, 25)
        Me.LabelControl2.TabIndex = 41
        Me.LabelControl2.Text = "Selected Items:"
        '
        'rptBarcodeLabel
        '
        Me.rptBarcodeLabel.CookieContainer = Nothing
        Me.rptBarcodeLabel.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptBarcodeLabel.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptBarcodeLabel.ReportAlias = "Report"
        Me.rptBarcodeLabel.ReportGuid = "fbffe12fa4324c9b8e7ece6fb31e0ff5"
        Me.rptBarcodeLabel.ReportImage = Nothing
        Me.rptBarcodeLabel.ReportName = "Report"
        Me.rptBarcodeLabel.ReportSource = resources.GetString("rptBarcodeLabel.ReportSource")
        Me.rptBarcodeLabel.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptBarcodeLabel.SaveReportInResources = False
        Me.rptBarcodeLabel.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.[CSharp]
        Me.rptBarcodeLabel.UseProgressInThread = False
        '
        'frmBarcodeLabelMulti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(939, 640)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmBarcodeLabelMulti"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBarcodeLabelMulti"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BSAcStkAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcStkAllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pfRpPOSRePrintReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsGrid.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.cboSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkStockActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoOfCopies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.pnlAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAdd.ResumeLayout(False)
        CType(Me.pnlRemove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRemove.ResumeLayout(False)
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn101 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn102 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn103 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn104 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn108 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn109 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn110 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn111 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn112 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn113 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn114 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn115 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn116 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn117 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn118 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn119 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn120 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn121 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn122 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn123 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn124 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn125 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn126 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn127 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn128 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn129 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn130 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn131 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn132 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn133 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn134 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn135 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn136 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn137 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn138 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn139 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn140 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn141 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn142 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn143 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn144 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn145 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn146 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn147 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn148 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn149 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn150 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn151 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn152 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn153 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn154 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn155 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn156 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn157 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn158 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn159 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn160 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn86 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn88 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn89 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn90 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn91 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn92 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn93 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn94 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn95 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn96 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn97 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn98 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn99 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn100 As DevExpress.XtraGrid.Columns.GridColumn
End Class
