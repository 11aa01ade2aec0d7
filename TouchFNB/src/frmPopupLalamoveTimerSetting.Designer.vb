<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPopupLalamoveTimerSetting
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
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.txtAutoRefreshTimeFormat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BS_SysSetting = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet1 = New TouchFNB.FNBDataSet()
        Me.txtAutoRefreshIn = New DevExpress.XtraEditors.SpinEdit()
        Me.chkAutoRefresh = New DevExpress.XtraEditors.CheckEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SysSettingTableAdapter = New TouchFNB.FNBDataSetTableAdapters.SysSettingTableAdapter()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox39.SuspendLayout()
        CType(Me.txtAutoRefreshTimeFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_SysSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAutoRefreshIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoRefresh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.txtAutoRefreshTimeFormat)
        Me.GroupBox39.Controls.Add(Me.txtAutoRefreshIn)
        Me.GroupBox39.Controls.Add(Me.chkAutoRefresh)
        Me.GroupBox39.Location = New System.Drawing.Point(58, 99)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(304, 83)
        Me.GroupBox39.TabIndex = 15
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Auto Refresh Online Sales Setting"
        '
        'txtAutoRefreshTimeFormat
        '
        Me.txtAutoRefreshTimeFormat.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_SysSetting, "HomeDeliveryAutoRefreshTimeFormat", True))
        Me.txtAutoRefreshTimeFormat.EditValue = "Seconds"
        Me.txtAutoRefreshTimeFormat.Location = New System.Drawing.Point(197, 34)
        Me.txtAutoRefreshTimeFormat.Name = "txtAutoRefreshTimeFormat"
        Me.txtAutoRefreshTimeFormat.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAutoRefreshTimeFormat.Properties.Appearance.Options.UseFont = True
        Me.txtAutoRefreshTimeFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAutoRefreshTimeFormat.Properties.Items.AddRange(New Object() {"Seconds", "Minutes", "Hours"})
        Me.txtAutoRefreshTimeFormat.Properties.UseReadOnlyAppearance = False
        Me.txtAutoRefreshTimeFormat.Size = New System.Drawing.Size(84, 22)
        Me.txtAutoRefreshTimeFormat.TabIndex = 4
        '
        'BS_SysSetting
        '
        Me.BS_SysSetting.DataMember = "SysSetting"
        Me.BS_SysSetting.DataSource = Me.FNBDataSet1
        '
        'FNBDataSet1
        '
        Me.FNBDataSet1.DataSetName = "FNBDataSet"
        Me.FNBDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtAutoRefreshIn
        '
        Me.txtAutoRefreshIn.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_SysSetting, "HomeDeliveryAutoRefreshIn", True))
        Me.txtAutoRefreshIn.EditValue = New Decimal(New Integer() {180, 0, 0, 0})
        Me.txtAutoRefreshIn.Location = New System.Drawing.Point(125, 34)
        Me.txtAutoRefreshIn.Name = "txtAutoRefreshIn"
        Me.txtAutoRefreshIn.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAutoRefreshIn.Properties.Appearance.Options.UseFont = True
        Me.txtAutoRefreshIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAutoRefreshIn.Properties.DisplayFormat.FormatString = "n0"
        Me.txtAutoRefreshIn.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAutoRefreshIn.Properties.EditFormat.FormatString = "n0"
        Me.txtAutoRefreshIn.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAutoRefreshIn.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAutoRefreshIn.Properties.MaskSettings.Set("mask", "d")
        Me.txtAutoRefreshIn.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.txtAutoRefreshIn.Properties.UseReadOnlyAppearance = False
        Me.txtAutoRefreshIn.Size = New System.Drawing.Size(66, 22)
        Me.txtAutoRefreshIn.TabIndex = 2
        '
        'chkAutoRefresh
        '
        Me.chkAutoRefresh.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_SysSetting, "HomeDeliveryIsAutoRefresh", True))
        Me.chkAutoRefresh.Location = New System.Drawing.Point(13, 36)
        Me.chkAutoRefresh.Name = "chkAutoRefresh"
        Me.chkAutoRefresh.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoRefresh.Properties.Appearance.Options.UseFont = True
        Me.chkAutoRefresh.Properties.Caption = "Auto Refresh In"
        Me.chkAutoRefresh.Properties.ValueChecked = "Y"
        Me.chkAutoRefresh.Properties.ValueUnchecked = "N"
        Me.chkAutoRefresh.Size = New System.Drawing.Size(115, 20)
        Me.chkAutoRefresh.TabIndex = 0
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSave.Location = New System.Drawing.Point(76, 203)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(104, 32)
        Me.btnSave.TabIndex = 24
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCancel.Location = New System.Drawing.Point(218, 203)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(104, 32)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        '
        'SysSettingTableAdapter
        '
        Me.SysSettingTableAdapter.ClearBeforeFill = True
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(424, 80)
        Me.pnlTop.TabIndex = 73
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(349, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 1
        Me.btnClose.ToolTip = "Close (Esc)"
        Me.btnClose.Visible = False
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(36, 29)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(286, 24)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Lalamove auto refresh timer"
        '
        'frmPopupLalamoveTimerSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 267)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox39)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmPopupLalamoveTimerSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lalamove auto refresh timer"
        Me.GroupBox39.ResumeLayout(False)
        CType(Me.txtAutoRefreshTimeFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_SysSetting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAutoRefreshIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoRefresh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAutoRefreshTimeFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtAutoRefreshIn As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkAutoRefresh As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FNBDataSet1 As TouchFNB.FNBDataSet
    Friend WithEvents BS_SysSetting As System.Windows.Forms.BindingSource
    Friend WithEvents SysSettingTableAdapter As TouchFNB.FNBDataSetTableAdapters.SysSettingTableAdapter
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
End Class
