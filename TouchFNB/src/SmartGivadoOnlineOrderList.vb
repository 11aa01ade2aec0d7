' Designer part of a partial user control for an online order list that declares grid columns,
' tile bar items, and string fields for order type, status, payment status and credentials.
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Net.Http.Headers
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents colPreferredSlot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNextDayDelivery As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TileBarItemD6UnDelivered As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD7Cancelled As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS5Cancelled As DevExpress.XtraBars.Navigation.TileBarItem

    ''' <summary>
    ''' These strings have no initializers, so each stays Nothing until assigned.
    ''' </summary>
    Private FOrderType As String
    Private strOrderStatus As String
    Private strPaymentStatus As String

    ''' <summary>
    ''' Raising this event with no subscribers does nothing.
    ''' </summary>
    Public Event SelectedItemChanged As SelectedItemChangedEventHandler


    Private strPassword, strUserID As String

End Class
