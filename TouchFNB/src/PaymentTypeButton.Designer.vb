Partial Public Class PaymentTypeButton

    Private Sub InitializeComponent()

        SuspendLayout()


        ResumeLayout(False)

    End Sub
End Class
