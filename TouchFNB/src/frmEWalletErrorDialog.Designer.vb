<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEWalletErrorDialog
    Inherits TouchFNB.frmErrorDialog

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

    Friend WithEvents btnRetry As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnRetry = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnRetry
        '
        Me.btnRetry.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnRetry.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRetry.Location = New System.Drawing.Point(275, 4)
        Me.btnRetry.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRetry.Name = "btnRetry"
        Me.btnRetry.Size = New System.Drawing.Size(120, 45)
        Me.btnRetry.TabIndex = 6
        Me.btnRetry.Text = "&Retry"
        Me.btnRetry.UseVisualStyleBackColor = True
        '
        'frmEWalletErrorDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(724, 374)
        Me.Name = "frmEWalletErrorDialog"
        Me.ResumeLayout(False)
    End Sub

End Class
