Partial Public Class ContextMenuSriptWORightClick

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ResumeLayout(False)

    End Sub

End Class
