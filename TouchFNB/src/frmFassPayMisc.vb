''' <summary>
''' The main screen's FassPay button. The FassPay terminal's own functions (settlement, reprint) run
''' on the terminal, which is not driven here; this screen says so.
''' </summary>
Public Class frmFassPayMisc
    Inherits frmFassPay

    Public Sub New()
        MyBase.New()
        btnManualApprove.Visible = False
        lblAmount.Font = New Font("Tahoma", 10)
    End Sub

    Private Sub frmFassPayMisc_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        lblAmount.Text = "FassPay settlement and reprint are done on the FassPay terminal."
    End Sub
End Class
