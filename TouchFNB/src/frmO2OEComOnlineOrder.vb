' Declares part of a Windows form's state: menu items for designing, previewing and printing
' picking lists and their summaries, an order-list control, countdown timer fields and a data
' table.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Container
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports Stimulsoft.Report
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Web
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmO2OEComOnlineOrder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Design, Preview and Print items come in two parallel sets of three, one for the picking list
    ''' and one for its summary.
    ''' </summary>
    Friend WithEvents btnPickingList_Design As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPickingList_Preview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPickingList_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrintPickingListSumm_Design As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrintPickingListSumm_Preview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrintPickingListSumm_Print As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' WithEvents lets this form's methods handle the list control's events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents SmartO2OEComOnlineOrderList As SmartO2OEComOnlineOrderList

    'Timer
    Private fTimeLeft As TimeSpan '倒數時間
    Private sTimeFormat As String '時間格式
    'Web API

    Private dtSaleINCard As DataTable '暂时用于获取Sale in card balance(是一个bo)
End Class
