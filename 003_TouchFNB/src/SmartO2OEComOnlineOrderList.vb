Imports DevExpress.XtraBars
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports Newtonsoft.Json
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SmartO2OEComOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colPreferredSlot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNextDayDelivery As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These status items belong to the delivery and self-pickup sequences above, even though they
    ''' are declared after the payment filter items. D6 and D7 continue the delivery numbering; S5
    ''' and S6 continue the self-pickup numbering.
    ''' </summary>
    Friend WithEvents TileBarItemD6UnDelivered As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD7Cancelled As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS5Cancelled As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS6NotCollected As DevExpress.XtraBars.Navigation.TileBarItem

#Region "Member Variable"

    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. Any comparison or string method
    ''' called on these before the first assignment must allow for Nothing.
    ''' </summary>
    Private FOrderType As String
    ''' <summary>
    ''' Order status and payment status are kept in two separate fields. Setting one does not clear
    ''' or change the other.
    ''' </summary>
    Private strOrderStatus As String
    Private strPaymentStatus As String
#End Region


    ''' <summary>
    ''' RaiseEvent with no subscriber does nothing and throws nothing. Each subscriber runs
    ''' synchronously on the raising thread before RaiseEvent returns, so a slow or throwing host
    ''' handler delays or breaks the code that raised the event.
    ''' </summary>
    Public Event SelectedItemChanged As SelectedItemChangedEventHandler

    ''' <summary>
    ''' Private still covers every partial part of this class. These fields can be read and set
    ''' anywhere in SmartO2OEComOnlineOrderList, but not from outside it. Like the filter fields,
    ''' they hold Nothing until assigned.
    ''' </summary>
    Private strPassword As String
    Private strUserID As String
End Class
