' Declares the designer side of a Windows Forms dialog: DevExpress and tool-strip controls, a few
' per-instance state fields, a constructor and Dispose. Field initializers run first, then
' InitializeComponent, and disposal releases the component container before the base form.
Imports System.Data.SqlClient
Imports SarawakPayAPI
Imports SmartIMSConnectionLib
Imports DevExpress.Office.History

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIncardPointRedemption
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses, and rebinds
    ''' them whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents txtDocumentNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBalancePoint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSalesPerson As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAvailablePoint As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents xtpOHR As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRegisterNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRedeemOTP As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Created with the form, so this table and bsHistory are never Nothing on a new instance.
    ''' </summary>
    Dim dtRedeemStock As New DataTable
    Dim sGUID As String
    Dim SQLConnString As String
    Dim bsHistory As New BindingSource
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string comparisons on it work before any
    ''' assignment.
    ''' </summary>
    Dim DeletedItemNo As String = String.Empty

    Public sInCardPassword As String
    Private InCardPasswordForm As frmInCardPassword
    Dim bRedeemSuccess As Boolean
    Dim IsOTPRedeem As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, or those fields are still
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if disposing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; components is Nothing when the form holds no designer components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
