' Designer-side partial of a form that declares the grid, buttons, menu items, record-type options
' (quotation, deposit, hold sales) and terminal picker, plus a few form-level state fields.
' Dispose releases the designer's component container before handing off to the base form.
Imports System.Data.SqlClient
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing
Imports System.Data.Sql

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmRetrieve
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, since disposing is False on the
        ' finalizer path; the Nothing check covers a form with no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the base form still releases its handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgSearch As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDepositNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDesign As ToolStripMenuItem
    Friend WithEvents btnMultiPrinter As ToolStripMenuItem
    Friend WithEvents btnRazerDirectPayLink As ToolStripButton
    Friend WithEvents PanelOption As Panel
    Friend WithEvents rbQuotation As RadioButton
    Friend WithEvents rbDeposit As RadioButton
    Friend WithEvents rbHoldSales As RadioButton
    Friend WithEvents colDirectPaymentLinkStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCloseSide As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboRecordType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnViewBill As ToolStripMenuItem
    Friend WithEvents cboTerminal As System.Windows.Forms.ComboBox
    Friend WithEvents colRemark As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Stays Nothing until assigned, so code must check it before indexing or looping over it.
    ''' </summary>
    Dim _GalsaroDPLRecords() As AcRazerDirectPaymentLinkCallback
    Private Const DPL_STATUS_COL_NAME As String = "DirectPaymentLinkStatus"
#Region "Setup Other Terminal DB"
    ''' <summary>
    ''' Both start as Nothing, and the connection cannot be opened until it is given a connection
    ''' string.
    ''' </summary>
    Dim POSServer_SQLClient As SqlConnection
    Dim TerminalConnectionStr As String
#End Region

End Class
