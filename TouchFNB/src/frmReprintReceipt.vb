' Designer-side declarations for the receipt reprint form, holding its component container,
' several event-enabled toolbar, grid and DevExpress controls, and a private connection string
' field.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReprintReceipt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not during finalization, and
        ' only if the container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are freed even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnResendEReceipt As ToolStripButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ColShipTel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAwardCoupon As ToolStripButton

    ''' <summary>
    ''' Declared with Dim at class level, so it is private, and it stays Nothing until assigned.
    ''' </summary>
    Dim CashSalesTerminalConnectionStr As String

End Class
