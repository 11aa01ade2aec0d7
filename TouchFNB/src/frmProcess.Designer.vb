Imports DevExpress.XtraWaitForm
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcess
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
        Me.ProgressPanel = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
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
        Me.ProgressPanel.CaptionToDescriptionDistance = 5
        Me.ProgressPanel.Description = "Processing Request ....."
        Me.ProgressPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ProgressPanel.FrameInterval = 2000
        Me.ProgressPanel.LineAnimationElementHeight = 30
        Me.ProgressPanel.Location = New System.Drawing.Point(0, 0)
        Me.ProgressPanel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Size = New System.Drawing.Size(453, 203)
        Me.ProgressPanel.TabIndex = 3
        Me.ProgressPanel.Text = "ProgressPanel1"
        '
        'btnOK
        '
        Me.btnOK.Appearance.BackColor = System.Drawing.Color.LimeGreen
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.Options.UseBackColor = True
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnOK.Location = New System.Drawing.Point(461, 65)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(199, 79)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        '
        'frmProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(703, 203)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.ProgressPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmProcess"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmProcess"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressPanel As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
