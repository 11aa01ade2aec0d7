<<<<<<< HEAD
''' <summary>
''' Shows a saved bill: its header and its lines, read only. Callers fill FNBDataSet through
''' TAAcCSM and TAAcCSD (the refund screens borrow the two adapters to load a bill into their own
''' dataset) and then show the form.
''' </summary>
Public Class frmBillViewer
    Inherits DevExpress.XtraEditors.XtraForm
=======
Imports DevExpress.XtraEditors

''' <summary>
''' Shows one bill: its header and its lines, filled by the caller through TAAcCSM and TAAcCSD
''' (which also serve other screens to load a bill by document number).
''' </summary>
Public Class frmBillViewer
    Inherits XtraForm
>>>>>>> h-online

    Friend WithEvents FNBDataSet As New FNBDataSet
    Friend WithEvents TAAcCSM As New FNBDataSetTableAdapters.AcCSMTableAdapter With {.ClearBeforeFill = True}
    Friend WithEvents TAAcCSD As New FNBDataSetTableAdapters.AcCSDTableAdapter With {.ClearBeforeFill = True}
<<<<<<< HEAD
    Friend WithEvents lblBill As New DevExpress.XtraEditors.LabelControl
    Friend WithEvents grdDetail As New DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetail As New DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As New DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        Text = "Bill Viewer"
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(800, 600)
        KeyPreview = True
        lblBill.Dock = DockStyle.Top
        lblBill.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        lblBill.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        grdDetail.Dock = DockStyle.Fill
        grdDetail.MainView = gvDetail
        gvDetail.GridControl = grdDetail
        gvDetail.OptionsBehavior.Editable = False
        btnClose.Text = "&Close"
        btnClose.Dock = DockStyle.Bottom
        btnClose.Height = 50
        Controls.Add(grdDetail)
        Controls.Add(lblBill)
        Controls.Add(btnClose)
    End Sub

    Private Sub frmBillViewer_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If FNBDataSet.AcCSM.Rows.Count > 0 Then
            Dim dr As DataRow = FNBDataSet.AcCSM.Rows(0)
            lblBill.Text = String.Format("{0}   {1:dd/MM/yyyy HH:mm}   Total: {2:N2}", dr("DocumentNo"), dr("DocumentTime"), dr("NetAmount"))
        Else
            lblBill.Text = ""
        End If
        grdDetail.DataSource = FNBDataSet.AcCSD
    End Sub

    Private Sub frmBillViewer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
=======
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
>>>>>>> h-online
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
