''' <summary>
''' The price checker's stock balance: the stock, its unit and description above a grid of the
''' balance per counter, with this counter's balance beside them. The kiosk fills the labels and
''' binds grdKiosk before it shows the form.
''' </summary>
Public Class frmKioskQuantity
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblStockID As New Label
    Friend WithEvents lblUOM As New Label
    Friend WithEvents lblDescription As New Label
    Friend WithEvents lblBalance As New Label
    Friend WithEvents grdKiosk As New DevExpress.XtraGrid.GridControl
    Friend WithEvents gvKiosk As New DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnExit As New DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        Text = "Stock Balance"
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(640, 480)
        KeyPreview = True
        Dim pnlTop As New TableLayoutPanel With {.Dock = DockStyle.Top, .Height = 110, .ColumnCount = 2, .RowCount = 4}
        Dim captions = New String() {"Stock", "UOM", "Description", "Balance"}
        Dim values = New Label() {lblStockID, lblUOM, lblDescription, lblBalance}
        For i As Integer = 0 To 3
            pnlTop.Controls.Add(New Label With {.Text = captions(i), .AutoSize = True, .Font = New Font("Tahoma", 11.0!)}, 0, i)
            values(i).AutoSize = True
            values(i).Font = New Font("Tahoma", 11.0!, FontStyle.Bold)
            pnlTop.Controls.Add(values(i), 1, i)
        Next
        grdKiosk.Dock = DockStyle.Fill
        grdKiosk.MainView = gvKiosk
        gvKiosk.GridControl = grdKiosk
        gvKiosk.OptionsBehavior.Editable = False
        btnExit.Text = "E&xit"
        btnExit.Dock = DockStyle.Bottom
        btnExit.Height = 50
        Controls.Add(grdKiosk)
        Controls.Add(pnlTop)
        Controls.Add(btnExit)
    End Sub

    Private Sub frmKioskQuantity_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub
End Class
