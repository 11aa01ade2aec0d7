<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserFingerPrint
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
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.BNAcPersonal = New System.Windows.Forms.BindingNavigator(Me.components)
    Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
    Me.btnNewDoc = New System.Windows.Forms.ToolStripButton()
    Me.btnDeleteDoc = New System.Windows.Forms.ToolStripButton()
    Me.btnSaveDoc = New System.Windows.Forms.ToolStripButton()
    Me.btnCancelDoc = New System.Windows.Forms.ToolStripButton()
    Me.btnCloseDoc = New System.Windows.Forms.ToolStripButton()
    Me.gcFingerPrint = New DevExpress.XtraGrid.GridControl()
    Me.AcPersonalFingerPrintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.FNBDataSet = New TouchFNB.FNBDataSet()
    Me.gvFingerPrint = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colFingerId = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colFingerName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.cboFinger = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.pbFingerPrint = New System.Windows.Forms.PictureBox()
    Me.pnlFingerPrint = New DevExpress.XtraEditors.PanelControl()
    Me.AcPersonalFingerPrintTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcPersonalFingerPrintTableAdapter()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    Me.txtCode = New DevExpress.XtraEditors.LabelControl()
    Me.Panel2.SuspendLayout()
    CType(Me.BNAcPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.BNAcPersonal.SuspendLayout()
    CType(Me.gcFingerPrint, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AcPersonalFingerPrintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gvFingerPrint, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboFinger.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbFingerPrint, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pnlFingerPrint, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlFingerPrint.SuspendLayout()
    Me.SuspendLayout()
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Panel2.Controls.Add(Me.BNAcPersonal)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel2.Location = New System.Drawing.Point(0, 0)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(684, 75)
    Me.Panel2.TabIndex = 16
    '
    'BNAcPersonal
    '
    Me.BNAcPersonal.AddNewItem = Nothing
    Me.BNAcPersonal.AutoSize = False
    Me.BNAcPersonal.BackColor = System.Drawing.Color.RoyalBlue
    Me.BNAcPersonal.CountItem = Nothing
    Me.BNAcPersonal.DeleteItem = Nothing
    Me.BNAcPersonal.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.BNAcPersonal.ImageScalingSize = New System.Drawing.Size(60, 60)
    Me.BNAcPersonal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.btnNewDoc, Me.btnDeleteDoc, Me.btnSaveDoc, Me.btnCancelDoc, Me.btnCloseDoc})
    Me.BNAcPersonal.Location = New System.Drawing.Point(0, 0)
    Me.BNAcPersonal.MoveFirstItem = Nothing
    Me.BNAcPersonal.MoveLastItem = Nothing
    Me.BNAcPersonal.MoveNextItem = Nothing
    Me.BNAcPersonal.MovePreviousItem = Nothing
    Me.BNAcPersonal.Name = "BNAcPersonal"
    Me.BNAcPersonal.PositionItem = Nothing
    Me.BNAcPersonal.Size = New System.Drawing.Size(684, 75)
    Me.BNAcPersonal.TabIndex = 21
    Me.BNAcPersonal.Text = "BindingNavigator1"
    '
    'ToolStripLabel3
    '
    Me.ToolStripLabel3.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolStripLabel3.ForeColor = System.Drawing.Color.White
    Me.ToolStripLabel3.Name = "ToolStripLabel3"
    Me.ToolStripLabel3.Size = New System.Drawing.Size(175, 72)
    Me.ToolStripLabel3.Text = "Finger Print"
    '
    'btnNewDoc
    '
    Me.btnNewDoc.Image = Global.TouchFNB.My.Resources.Resources.New_File
    Me.btnNewDoc.Name = "btnNewDoc"
    Me.btnNewDoc.RightToLeftAutoMirrorImage = True
    Me.btnNewDoc.Size = New System.Drawing.Size(64, 72)
    Me.btnNewDoc.Text = "New"
    Me.btnNewDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.btnNewDoc.ToolTipText = "New (F2)"
    '
    'btnDeleteDoc
    '
    Me.btnDeleteDoc.Enabled = False
    Me.btnDeleteDoc.Image = Global.TouchFNB.My.Resources.Resources.Cancel_Document
    Me.btnDeleteDoc.Name = "btnDeleteDoc"
    Me.btnDeleteDoc.RightToLeftAutoMirrorImage = True
    Me.btnDeleteDoc.Size = New System.Drawing.Size(64, 72)
    Me.btnDeleteDoc.Text = "Delete"
    Me.btnDeleteDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.btnDeleteDoc.ToolTipText = "Delete (Ctl + D)"
    '
    'btnSaveDoc
    '
    Me.btnSaveDoc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
    Me.btnSaveDoc.Enabled = False
    Me.btnSaveDoc.Image = Global.TouchFNB.My.Resources.Resources.Tick
    Me.btnSaveDoc.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnSaveDoc.Name = "btnSaveDoc"
    Me.btnSaveDoc.Size = New System.Drawing.Size(64, 72)
    Me.btnSaveDoc.Text = "Save"
    Me.btnSaveDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.btnSaveDoc.ToolTipText = "Save (Ctl + Enter)"
    '
    'btnCancelDoc
    '
    Me.btnCancelDoc.Enabled = False
    Me.btnCancelDoc.Image = Global.TouchFNB.My.Resources.Resources.Delete_Database
    Me.btnCancelDoc.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnCancelDoc.Name = "btnCancelDoc"
    Me.btnCancelDoc.Size = New System.Drawing.Size(64, 72)
    Me.btnCancelDoc.Text = "Cancel"
    Me.btnCancelDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.btnCancelDoc.ToolTipText = "Cancel (Ctl + C)"
    '
    'btnCloseDoc
    '
    Me.btnCloseDoc.Image = Global.TouchFNB.My.Resources.Resources.ShutDown1
    Me.btnCloseDoc.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.btnCloseDoc.Name = "btnCloseDoc"
    Me.btnCloseDoc.Size = New System.Drawing.Size(64, 72)
    Me.btnCloseDoc.Text = "Close"
    Me.btnCloseDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.btnCloseDoc.ToolTipText = "Close (Esc)"
    '
    'gcFingerPrint
    '
    Me.gcFingerPrint.DataSource = Me.AcPersonalFingerPrintBindingSource
    Me.gcFingerPrint.Location = New System.Drawing.Point(332, 96)
    Me.gcFingerPrint.MainView = Me.gvFingerPrint
    Me.gcFingerPrint.Name = "gcFingerPrint"
    Me.gcFingerPrint.Size = New System.Drawing.Size(326, 322)
    Me.gcFingerPrint.TabIndex = 17
    Me.gcFingerPrint.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFingerPrint})
    '
    'AcPersonalFingerPrintBindingSource
    '
    Me.AcPersonalFingerPrintBindingSource.DataMember = "AcPersonalFingerPrint"
    Me.AcPersonalFingerPrintBindingSource.DataSource = Me.FNBDataSet
    '
    'FNBDataSet
    '
    Me.FNBDataSet.DataSetName = "FNBDataSet"
    Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'gvFingerPrint
    '
    Me.gvFingerPrint.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFingerId, Me.colFingerName})
    Me.gvFingerPrint.GridControl = Me.gcFingerPrint
    Me.gvFingerPrint.Name = "gvFingerPrint"
    Me.gvFingerPrint.OptionsBehavior.Editable = False
    Me.gvFingerPrint.OptionsView.ShowGroupPanel = False
    '
    'colFingerId
    '
    Me.colFingerId.Caption = "FingerID"
    Me.colFingerId.FieldName = "FingerID"
    Me.colFingerId.Name = "colFingerId"
    Me.colFingerId.Visible = True
    Me.colFingerId.VisibleIndex = 0
    Me.colFingerId.Width = 97
    '
    'colFingerName
    '
    Me.colFingerName.Caption = "Finger"
    Me.colFingerName.FieldName = "FingerName"
    Me.colFingerName.Name = "colFingerName"
    Me.colFingerName.Visible = True
    Me.colFingerName.VisibleIndex = 1
    Me.colFingerName.Width = 211
    '
    'cboFinger
    '
    Me.cboFinger.EditValue = "Left Index Finger"
    Me.cboFinger.Location = New System.Drawing.Point(24, 35)
    Me.cboFinger.Name = "cboFinger"
    Me.cboFinger.Properties.AutoHeight = False
    Me.cboFinger.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboFinger.Properties.Items.AddRange(New Object() {"Left Index Finger", "Left Thumb", "Right Index Finger", "RIght Thumb"})
    Me.cboFinger.Size = New System.Drawing.Size(220, 39)
    Me.cboFinger.TabIndex = 19
    '
    'pbFingerPrint
    '
    Me.pbFingerPrint.BackColor = System.Drawing.Color.White
    Me.pbFingerPrint.Location = New System.Drawing.Point(24, 94)
    Me.pbFingerPrint.Name = "pbFingerPrint"
    Me.pbFingerPrint.Size = New System.Drawing.Size(220, 157)
    Me.pbFingerPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.pbFingerPrint.TabIndex = 20
    Me.pbFingerPrint.TabStop = False
    '
    'pnlFingerPrint
    '
    Me.pnlFingerPrint.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.pnlFingerPrint.Controls.Add(Me.cboFinger)
    Me.pnlFingerPrint.Controls.Add(Me.pbFingerPrint)
    Me.pnlFingerPrint.Enabled = False
    Me.pnlFingerPrint.Location = New System.Drawing.Point(12, 148)
    Me.pnlFingerPrint.Name = "pnlFingerPrint"
    Me.pnlFingerPrint.Size = New System.Drawing.Size(274, 270)
    Me.pnlFingerPrint.TabIndex = 24
    '
    'AcPersonalFingerPrintTableAdapter
    '
    Me.AcPersonalFingerPrintTableAdapter.ClearBeforeFill = True
    '
    'LabelControl1
    '
    Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl1.Appearance.Options.UseFont = True
    Me.LabelControl1.Location = New System.Drawing.Point(26, 108)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(56, 23)
    Me.LabelControl1.TabIndex = 25
    Me.LabelControl1.Text = "User : "
    '
    'txtCode
    '
    Me.txtCode.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtCode.Appearance.Options.UseFont = True
    Me.txtCode.Location = New System.Drawing.Point(83, 108)
    Me.txtCode.Name = "txtCode"
    Me.txtCode.Size = New System.Drawing.Size(48, 23)
    Me.txtCode.TabIndex = 26
    Me.txtCode.Text = "Code"
    '
    'frmUserFingerPrint
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.ClientSize = New System.Drawing.Size(684, 470)
    Me.Controls.Add(Me.txtCode)
    Me.Controls.Add(Me.LabelControl1)
    Me.Controls.Add(Me.pnlFingerPrint)
    Me.Controls.Add(Me.gcFingerPrint)
    Me.Controls.Add(Me.Panel2)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "frmUserFingerPrint"
    Me.ShowInTaskbar = False
    Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
    Me.Text = "frmUserFingerPrint"
    Me.Panel2.ResumeLayout(False)
    CType(Me.BNAcPersonal, System.ComponentModel.ISupportInitialize).EndInit()
    Me.BNAcPersonal.ResumeLayout(False)
    Me.BNAcPersonal.PerformLayout()
    CType(Me.gcFingerPrint, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.AcPersonalFingerPrintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gvFingerPrint, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboFinger.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbFingerPrint, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pnlFingerPrint, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlFingerPrint.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BNAcPersonal As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnNewDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancelDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCloseDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents gcFingerPrint As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvFingerPrint As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFingerId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboFinger As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents pbFingerPrint As System.Windows.Forms.PictureBox
    Friend WithEvents pnlFingerPrint As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents AcPersonalFingerPrintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcPersonalFingerPrintTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcPersonalFingerPrintTableAdapter
    Friend WithEvents colFingerName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCode As DevExpress.XtraEditors.LabelControl
End Class
