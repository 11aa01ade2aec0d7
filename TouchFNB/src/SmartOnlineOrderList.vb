' Declares the controls of an online-order list user control built on a DevExpress
' XtraUserControl: tax and payment grid columns, layout items, a tile bar of order-status and
' payment-status filter items, and right-click menus that save or restore grid layouts. Two string
' fields hold order and payment status text, and a public SelectedItemChanged event is exposed to
' listeners.
Imports Newtonsoft.Json
Imports System.Net.Http

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SmartOnlineOrderList
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared WithEvents, so handlers bound with Handles clauses follow whatever
    ''' instance the field holds, and assigning a new control to the field moves those handlers to
    ''' it.
    ''' </summary>
    Friend WithEvents colItemTotalWGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsGstTaxExc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcGstTaxCode1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceInput1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfGstRate2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colSolvaDexPaymentStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents barFilter As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup2 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents btnNewOrder As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents btnProcessing As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents btnReadyToCollect As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents btnCollected As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup3 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents btnAll As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents btnUnpaid As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents btnPaid As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents gvMaster As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Each context menu pairs a save-layout item with a restore-default item, one menu for the
    ''' master grid view and one for the detail items.
    ''' </summary>
    Friend WithEvents cms_gvMaster As ContextMenuStrip
    Friend WithEvents btnSaveMasterLayout As ToolStripMenuItem
    Friend WithEvents btnRestoreMasterDefault As ToolStripMenuItem
    Friend WithEvents cms_gvDetail As ContextMenuStrip
    Friend WithEvents btnSaveDetailItemsLayout As ToolStripMenuItem
    Friend WithEvents btnRestoreItemsDetailDefault As ToolStripMenuItem
    Friend WithEvents btnRejected As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem1 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents btnNotCollect As DevExpress.XtraBars.Navigation.TileBarItem

    ''' <summary>
    ''' A plain Dim at class level makes these fields private to the class. Both start as Nothing
    ''' until assigned, so code that reads them must allow for that.
    ''' </summary>
    Dim strOrderStatus As String
    Dim strPaymentStatus As String

    'SolvaDex URL

    'Online Payment

    Public Event SelectedItemChanged As SelectedItemChangedEventHandler

End Class
