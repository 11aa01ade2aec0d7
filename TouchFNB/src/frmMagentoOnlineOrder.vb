' Declares the designer-side fields of a form built on frmBase: toolbar items, buttons, two sets
' of data columns and grid columns, and two table-name constants. Because the class is Partial,
' these fields join the form's other parts at compile time, and the DesignerGenerated attribute
' marks this part as kept by the Windows Forms designer.
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMagentoOnlineOrder
    Inherits frmBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes each field a property, so Handles clauses on its events stay wired even if
    ''' the field is reassigned.
    ''' </summary>
    Friend WithEvents btnOrderSetCompleted As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderSetCancelled As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Ten data columns, numbered 137 to 146; the numeric suffixes only keep the designer's field
    ''' names unique within the class.
    ''' </summary>
    Friend WithEvents DataColumn137 As DataColumn
    Friend WithEvents DataColumn138 As DataColumn
    Friend WithEvents DataColumn139 As DataColumn
    Friend WithEvents DataColumn140 As DataColumn
    Friend WithEvents DataColumn141 As DataColumn
    Friend WithEvents DataColumn142 As DataColumn
    Friend WithEvents DataColumn143 As DataColumn
    Friend WithEvents DataColumn144 As DataColumn
    Friend WithEvents DataColumn145 As DataColumn
    Friend WithEvents DataColumn146 As DataColumn
    ''' <summary>
    ''' Ten grid columns, matching the ten data columns above in count.
    ''' </summary>
    Friend WithEvents colMG_Ext_Voucher_List As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Amount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Card_Number As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Incard_User_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Invoice_No As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Mobile_Number As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Order_Date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Ppoints As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Product As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_X_Multiplier As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A second block of ten data columns, numbered 147 to 156, paired in count with the suffixed
    ''' grid columns below.
    ''' </summary>
    Friend WithEvents DataColumn147 As DataColumn
    Friend WithEvents DataColumn148 As DataColumn
    Friend WithEvents DataColumn149 As DataColumn
    Friend WithEvents DataColumn150 As DataColumn
    Friend WithEvents DataColumn151 As DataColumn
    Friend WithEvents DataColumn152 As DataColumn
    Friend WithEvents DataColumn153 As DataColumn
    Friend WithEvents DataColumn154 As DataColumn
    Friend WithEvents DataColumn155 As DataColumn
    Friend WithEvents DataColumn156 As DataColumn
    ''' <summary>
    ''' The 1 suffix separates these fields from the identically named set above; renaming either
    ''' set means updating every reference, including Handles clauses.
    ''' </summary>
    Friend WithEvents colMG_Ext_Voucher_List1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Amount1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Card_Number1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Incard_User_ID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Invoice_No1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Mobile_Number1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Order_Date1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Ppoints1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_Product1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMG_CRM_X_Multiplier1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPreviewOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesignOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOnlineRefund As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' With no access modifier these constants are Private to the class, across all its partial
    ''' parts, and their values are fixed at compile time.
    ''' </summary>
    Const FTableMaster As String = "AcMagentoOrderM"
    Const FTableDetail As String = "AcMagentoOrderD"
End Class
