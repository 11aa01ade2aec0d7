' Part of a designer-generated Windows Forms class that declares menu item fields with WithEvents,
' so methods with Handles clauses can bind to their events, and holds private state shared by the
' rest of the class.
Imports iPayAPI
Imports SmartPOSLib
Imports TouchFNB.TouchMod

Imports TaxEngine.TaxLib
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Net.Mail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGivadoOnlineOrder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOrderList_Preview As ToolStripMenuItem
    Friend WithEvents btnOrderList_Print As ToolStripMenuItem
    Friend WithEvents btnPickingList_Design As ToolStripMenuItem
    Friend WithEvents btnPickingList_Preview As ToolStripMenuItem
    Friend WithEvents btnPickingList_Print As ToolStripMenuItem
    Friend WithEvents btnPrintPickingListSumm_Design As ToolStripMenuItem
    Friend WithEvents btnPrintPickingListSumm_Preview As ToolStripMenuItem
    Friend WithEvents btnPrintPickingListSumm_Print As ToolStripMenuItem


#Region "Display Checkor Info"
#End Region
    ''' <summary>
    ''' As a value type this TimeSpan starts at zero until assigned.
    ''' </summary>
    Private fTimeLeft As TimeSpan
    Private sTimeFormat As String
    ''' <summary>
    ''' Dim at class level makes these DataTables private fields, and they stay Nothing until
    ''' assigned.
    ''' </summary>
    Dim dtSaleINCard As DataTable
    Dim dtINCardRenewalTrx As DataTable
End Class
