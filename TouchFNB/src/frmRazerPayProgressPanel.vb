''' <summary>Shown while the Razer e-wallet payment waits for the customer to confirm it.</summary>
Public Class frmRazerPayProgressPanel
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblWaiting As New Label With {.Dock = DockStyle.Top, .Height = 40, .Text = "Waiting for customer payment...", .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Tahoma", 12)}
    ''' <summary>
    ''' Marquee style animates without a set value, because the wait for the customer has no known
    ''' length.
    ''' </summary>
    Friend WithEvents pbWaiting As New ProgressBar With {.Dock = DockStyle.Top, .Style = ProgressBarStyle.Marquee}

    Public Sub New()
        Text = "RazerPay"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ClientSize = New Size(320, 70)
        ' TopMost keeps the panel in front of other windows during the wait.
        TopMost = True
        ' Top-docked controls stack in reverse order of adding, so the label sits above the
        ' progress bar.
        Controls.AddRange(New Control() {pbWaiting, lblWaiting})
    End Sub
End Class
