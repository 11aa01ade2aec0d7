Imports DevExpress.XtraEditors

''' <summary>
''' Shows one bill: its header and its lines, filled by the caller through TAAcCSM and TAAcCSD
''' (which also serve other screens to load a bill by document number).
''' </summary>
Public Class frmBillViewer
    Inherits XtraForm

    Friend WithEvents FNBDataSet As New FNBDataSet
    Friend WithEvents TAAcCSM As New FNBDataSetTableAdapters.AcCSMTableAdapter With {.ClearBeforeFill = True}
    Friend WithEvents TAAcCSD As New FNBDataSetTableAdapters.AcCSDTableAdapter With {.ClearBeforeFill = True}
    Friend WithEvents grdAcCSM As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Top, .Height = 120}
    Friend WithEvents grdAcCSD As New DevExpress.XtraGrid.GridControl With {.Dock = DockStyle.Fill}
    Friend WithEvents btnClose As New SimpleButton With {.Text = "Close", .Dock = DockStyle.Bottom, .Height = 50}

    Public Sub New()
        Text = "Bill"
        ClientSize = New Size(800, 600)
        StartPosition = FormStartPosition.CenterParent
        grdAcCSM.MainView = New DevExpress.XtraGrid.Views.Grid.GridView()
        grdAcCSD.MainView = New DevExpress.XtraGrid.Views.Grid.GridView()
        grdAcCSM.DataSource = FNBDataSet.AcCSM
        grdAcCSD.DataSource = FNBDataSet.AcCSD
        Controls.AddRange({grdAcCSD, grdAcCSM, btnClose})
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
