' Designer-generated part of a Windows form that declares its DevExpress layout items, a check
' box, a bottom panel and two tool strip buttons, and adds private fields that hold selected data
' rows, a Guid, a quotation ID and a city-info response.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLalamoveNewDeliveryOrder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LCI_ScheduleTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chk_IsDeliveryNow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents pnl_bottom As Panel
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LC_Cost As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents z As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnAddAcCSD As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbl_DeliveryCost As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents btn_Pricebreakdown As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Holds an array of rows and stays Nothing until other code assigns it.
    ''' </summary>
    Private _selectedDocumentNoDR As DataRow()

    Private _lalamoveGUID_current As Guid

    ''' <summary>
    ''' Stays Nothing until assigned.
    ''' </summary>
    Private _quotationID As String

    ''' <summary>
    ''' Typed with a class from the imported V3 POCO namespace.
    ''' </summary>
    Private _cityInfoResponse As GetCityInfo_Response

End Class
