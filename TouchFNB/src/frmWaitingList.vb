' Partial form class that declares the waiting-list window's controls and its private state. The
' controls are a toolbar button, three Windows Forms timers and a set of grid text columns. Beside
' them are counters, string flags, a sort setting, a decimal total and a printer name. The
' constructor sets up the designer parts, and Dispose releases the component container before the
' base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWaitingList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The designer setup has to run first so the WithEvents controls and timers exist before any
    ''' handler or field code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only released when disposing is True, which is the explicit Dispose
        ' path, and only if it was ever created, so a form without designer components doesn't
        ' throw here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path, so the base form always frees its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnFilterProgress As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimerWait As System.Windows.Forms.Timer
    Friend WithEvents TimerPrg As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CardID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UomQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinutesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocumentNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UomQtyDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WaitMinutes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Minutes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderCookTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Dim iWaitTime As Integer
    Dim iPrgTime As Integer
    ''' <summary>
    ''' These flags are kept as strings rather than Boolean, so any check on them compares text
    ''' values.
    ''' </summary>
    Dim IsPrintWait As String
    Dim IsPrintPrg As String
    Dim SortType As String
    Dim iStkTotalSelect As Decimal
    Dim IsWaitLstGroup As String
    Dim iChkPrgTime As Integer
    Dim iChkPrgOverTime As Integer
    Dim sPrinter As String
    Dim bBeginRefresh As Boolean
    ''' <summary>
    ''' This is the only field with an initializer; the rest start at 0, Nothing or False until
    ''' assigned.
    ''' </summary>
    Dim sSendAll As String = "N"
    Dim iWait As Integer
    Dim iPrg As Integer

End Class
