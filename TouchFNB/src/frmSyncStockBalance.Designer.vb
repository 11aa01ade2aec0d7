<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSyncStockBalance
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
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressPanel = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.btnSyncNow = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancel.Location = New System.Drawing.Point(463, 147)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(186, 79)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        '
        'ProgressPanel
        '
        Me.ProgressPanel.AnimationToTextDistance = 11
        Me.ProgressPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressPanel.Appearance.Options.UseBackColor = True
        Me.ProgressPanel.Appearance.Options.UseFont = True
        Me.ProgressPanel.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressPanel.AppearanceCaption.Options.UseFont = True
        Me.ProgressPanel.BarAnimationElementThickness = 2
        Me.ProgressPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgressPanel.Caption = "Sync Offline Stock Balance"
        Me.ProgressPanel.CaptionToDescriptionDistance = 5
        Me.ProgressPanel.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProgressPanel.Description = ""
        Me.ProgressPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgressPanel.FrameInterval = 2000
        Me.ProgressPanel.LineAnimationElementHeight = 30
        Me.ProgressPanel.Location = New System.Drawing.Point(0, 0)
        Me.ProgressPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.RingAnimationDiameter = 50
        Me.ProgressPanel.Size = New System.Drawing.Size(849, 120)
        Me.ProgressPanel.TabIndex = 9
        Me.ProgressPanel.Text = "ddd"
        '
        'btnSyncNow
        '
        Me.btnSyncNow.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSyncNow.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSyncNow.Appearance.Options.UseBackColor = True
        Me.btnSyncNow.Appearance.Options.UseFont = True
        Me.btnSyncNow.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSyncNow.Location = New System.Drawing.Point(218, 147)
        Me.btnSyncNow.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSyncNow.Name = "btnSyncNow"
        Me.btnSyncNow.Size = New System.Drawing.Size(199, 79)
        Me.btnSyncNow.TabIndex = 11
        Me.btnSyncNow.Text = "Sync Now"
        '
        'frmSyncStockBalance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 261)
        Me.Controls.Add(Me.btnSyncNow)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.ProgressPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSyncStockBalance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sync Stock Balance"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressPanel As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents btnSyncNow As DevExpress.XtraEditors.SimpleButton
End Class
