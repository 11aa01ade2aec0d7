''' <summary>
''' Shows a saved bill: its header and its lines, read only. Callers fill FNBDataSet through
''' TAAcCSM and TAAcCSD (the refund screens borrow the two adapters to load a bill into their own
''' dataset) and then show the form.
''' </summary>
Public Class frmBillViewer
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The Shown handler reads only this dataset, so callers must fill its AcCSM and AcCSD tables
    ''' before showing the form.
    ''' </summary>
    Friend WithEvents FNBDataSet As New FNBDataSet
    ''' <summary>
    ''' ClearBeforeFill makes each Fill replace the table's rows instead of appending, so loading
    ''' another bill through the same adapter does not mix in lines from the previous one.
    ''' </summary>
    Friend WithEvents TAAcCSM As New FNBDataSetTableAdapters.AcCSMTableAdapter With {.ClearBeforeFill = True}
    Friend WithEvents TAAcCSD As New FNBDataSetTableAdapters.AcCSDTableAdapter With {.ClearBeforeFill = True}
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
        ' The grid is added first because docking is laid out from the last added control back, so
        ' the button and label claim their edges and the grid fills what remains.
        Controls.Add(grdDetail)
        Controls.Add(lblBill)
        Controls.Add(btnClose)
    End Sub

    Private Sub frmBillViewer_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Only the first header row is shown. For example, a NetAmount of 1234.5 prints as "Total:
        ' 1,234.50", and with no header row the label is blank.
        If FNBDataSet.AcCSM.Rows.Count > 0 Then
            Dim dr As DataRow = FNBDataSet.AcCSM.Rows(0)
            lblBill.Text = String.Format("{0}   {1:dd/MM/yyyy HH:mm}   Total: {2:N2}", dr("DocumentNo"), dr("DocumentTime"), dr("NetAmount"))
        Else
            lblBill.Text = ""
        End If
        grdDetail.DataSource = FNBDataSet.AcCSD
    End Sub

    Private Sub frmBillViewer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' This works while the grid has focus because KeyPreview is set in the constructor.
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
