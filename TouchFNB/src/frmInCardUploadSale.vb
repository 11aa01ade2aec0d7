' Designer-side half of a Windows Forms form that declares its DevExpress panels, labels and
' picture boxes, four standard radio buttons, a grid column and three DataTable fields, and
' releases the designer's component container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInCardUploadSale
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if releasing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed component
            ' container is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblStampUpload As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPendingUpload As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdComplete As System.Windows.Forms.RadioButton
    Friend WithEvents rdFailed As System.Windows.Forms.RadioButton
    Friend WithEvents rdUpload As System.Windows.Forms.RadioButton
    Friend WithEvents rdSummary As System.Windows.Forms.RadioButton
    Friend WithEvents colIsExchangeTransaction As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These DataTables stay Nothing until assigned, so any read before assignment must allow for
    ''' that.
    ''' </summary>
    Private dtSale As DataTable
    Private dtStamp As DataTable
    Private dtRenew As DataTable
End Class
