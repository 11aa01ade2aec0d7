<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRazerEditPaymentLinkPopup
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
        Me.lbl_PaymentCaption = New System.Windows.Forms.Label()
        Me.btnEditAndSaveLink = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_FormTitleCaption = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_ExpireDateValue = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateEdit_ExpiryDate = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl_CurrentValues = New DevExpress.XtraEditors.GroupControl()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DateEdit_ExpiryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit_ExpiryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl_CurrentValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_CurrentValues.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_PaymentCaption
        '
        Me.lbl_PaymentCaption.AutoSize = True
        Me.lbl_PaymentCaption.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PaymentCaption.ForeColor = System.Drawing.Color.Black
        Me.lbl_PaymentCaption.Location = New System.Drawing.Point(24, 111)
        Me.lbl_PaymentCaption.Name = "lbl_PaymentCaption"
        Me.lbl_PaymentCaption.Size = New System.Drawing.Size(256, 35)
        Me.lbl_PaymentCaption.TabIndex = 163
        Me.lbl_PaymentCaption.Text = "Edit Payment Link"
        '
        'btnEditAndSaveLink
        '
        Me.btnEditAndSaveLink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditAndSaveLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnEditAndSaveLink.Location = New System.Drawing.Point(170, 306)
        Me.btnEditAndSaveLink.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnEditAndSaveLink.Name = "btnEditAndSaveLink"
        Me.btnEditAndSaveLink.Size = New System.Drawing.Size(522, 50)
        Me.btnEditAndSaveLink.TabIndex = 162
        Me.btnEditAndSaveLink.Text = "Edit and Save"
        Me.btnEditAndSaveLink.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = Global.TouchFNB.My.Resources.Resources.iconclose
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 91)
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(813, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(87, 94)
        Me.ToolStrip2.TabIndex = 29
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.lbl_FormTitleCaption)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 94)
        Me.Panel1.TabIndex = 159
        '
        'lbl_FormTitleCaption
        '
        Me.lbl_FormTitleCaption.AutoSize = True
        Me.lbl_FormTitleCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_FormTitleCaption.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FormTitleCaption.ForeColor = System.Drawing.Color.White
        Me.lbl_FormTitleCaption.Location = New System.Drawing.Point(12, 20)
        Me.lbl_FormTitleCaption.Name = "lbl_FormTitleCaption"
        Me.lbl_FormTitleCaption.Size = New System.Drawing.Size(538, 47)
        Me.lbl_FormTitleCaption.TabIndex = 28
        Me.lbl_FormTitleCaption.Text = "Razer Direct Payment Link"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(214, 32)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "Old Expire Date:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ExpireDateValue
        '
        Me.lbl_ExpireDateValue.AutoSize = True
        Me.lbl_ExpireDateValue.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ExpireDateValue.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_ExpireDateValue.ForeColor = System.Drawing.Color.Black
        Me.lbl_ExpireDateValue.Location = New System.Drawing.Point(240, 39)
        Me.lbl_ExpireDateValue.Name = "lbl_ExpireDateValue"
        Me.lbl_ExpireDateValue.Size = New System.Drawing.Size(239, 32)
        Me.lbl_ExpireDateValue.TabIndex = 172
        Me.lbl_ExpireDateValue.Text = "No record found."
        Me.lbl_ExpireDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 374)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 46)
        Me.Panel2.TabIndex = 160
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(100, 260)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 32)
        Me.Label2.TabIndex = 179
        Me.Label2.Text = "Expire Date:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateEdit_ExpiryDate
        '
        Me.DateEdit_ExpiryDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit_ExpiryDate.EditValue = Nothing
        Me.DateEdit_ExpiryDate.Location = New System.Drawing.Point(270, 256)
        Me.DateEdit_ExpiryDate.Name = "DateEdit_ExpiryDate"
        Me.DateEdit_ExpiryDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.DateEdit_ExpiryDate.Properties.Appearance.Options.UseFont = True
        Me.DateEdit_ExpiryDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit_ExpiryDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit_ExpiryDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit_ExpiryDate.Properties.CalendarTimeProperties.MaskSettings.Set("mask", "F")
        Me.DateEdit_ExpiryDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.DateEdit_ExpiryDate.Properties.DisplayFormat.FormatString = ""
        Me.DateEdit_ExpiryDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit_ExpiryDate.Properties.EditFormat.FormatString = ""
        Me.DateEdit_ExpiryDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit_ExpiryDate.Properties.MaskSettings.Set("mask", "F")
        Me.DateEdit_ExpiryDate.Properties.MinValue = New Date(2022, 7, 26, 11, 53, 25, 0)
        Me.DateEdit_ExpiryDate.Properties.UseMaskAsDisplayFormat = True
        Me.DateEdit_ExpiryDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit_ExpiryDate.Size = New System.Drawing.Size(530, 40)
        Me.DateEdit_ExpiryDate.TabIndex = 182
        '
        'GroupControl_CurrentValues
        '
        Me.GroupControl_CurrentValues.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl_CurrentValues.Controls.Add(Me.Label3)
        Me.GroupControl_CurrentValues.Controls.Add(Me.lbl_ExpireDateValue)
        Me.GroupControl_CurrentValues.Location = New System.Drawing.Point(30, 159)
        Me.GroupControl_CurrentValues.Name = "GroupControl_CurrentValues"
        Me.GroupControl_CurrentValues.Size = New System.Drawing.Size(770, 85)
        Me.GroupControl_CurrentValues.TabIndex = 183
        Me.GroupControl_CurrentValues.Text = "Current Payment Link Information"
        '
        'frmRazerEditPaymentLinkPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 420)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupControl_CurrentValues)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_PaymentCaption)
        Me.Controls.Add(Me.btnEditAndSaveLink)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DateEdit_ExpiryDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmRazerEditPaymentLinkPopup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmRazerDirectPaymentLink"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DateEdit_ExpiryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit_ExpiryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl_CurrentValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_CurrentValues.ResumeLayout(False)
        Me.GroupControl_CurrentValues.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_PaymentCaption As Label
    Friend WithEvents btnEditAndSaveLink As Button
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lbl_FormTitleCaption As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lbl_ExpireDateValue As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents DateEdit_ExpiryDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl_CurrentValues As DevExpress.XtraEditors.GroupControl
End Class
