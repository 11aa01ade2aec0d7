''' <summary>
''' Dialog that closes on the exit button or Escape and reports OK to its caller when saved,
''' including by double-clicking the grid; a non-default theme recolours the header at construction.
''' </summary>
Public Class frmPromotionDetail
    Public Sub New()
        InitializeComponent()
        ' Theme colours are applied only after InitializeComponent has created the controls.
        If sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub
    Public Sub LoadCustomTheme()
        Panel2.BackColor = GetThemeColor(Coloring.TopMainPanel)
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmPromotionDetail_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub gvKiosk_DoubleClick(sender As Object, e As EventArgs) Handles gvKiosk.DoubleClick
        ' Double-click acts as save only while the save button is visible.
        If btnSave.Visible = True Then
            btnSave.PerformClick()
        End If
    End Sub

    Private Sub gvKiosk_KeyDown(sender As Object, e As KeyEventArgs) Handles gvKiosk.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
