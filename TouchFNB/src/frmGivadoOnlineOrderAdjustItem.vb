' Declares the designer-managed controls and data components of a Windows Forms dialog: columns
' for a DevExpress grid, a BindingSource with a typed dataset and table adapter, a grid context
' menu, order labels, and a quantity group with buttons and a text box. Each field is declared
' Friend WithEvents, so any code in the same assembly can reach it, and methods of this class can
' attach to its events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGivadoOnlineOrderAdjustItem
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The DevExpress GridColumn fields show as grid columns only once they are added to a grid
    ''' view's Columns collection.
    ''' </summary>
    Friend WithEvents colIsCookDone1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefHoldSales2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefundQty1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSmCode1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModifierGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsDiscPrice1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemDiscValue1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardGroupDiscount1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFreeDiffItemQty1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsStkGiveFreeDiffItem1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsFreeDiffItem1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsRangeDisc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRangeDiscAmt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsRangeDiscPercent1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRangeDiscValue1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRangeDiscNo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsIsGSTCom1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGSTComAmt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSumGSTComAmt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcDiscountCode2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotAllowDiscount1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReason2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVoidReason1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrp1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrinterGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsTradeIn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceWGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceWOGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscountWGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscountWOGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemTotalWGST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsGstTaxExc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcGstTaxCode1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceInput1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfGstRate2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A BindingSource sits between a data source and bound controls and tracks the current row, so
    ''' moving its position moves every control bound through it together.
    ''' </summary>
    Friend WithEvents bsDetail As BindingSource
    ''' <summary>
    ''' The context menu shows its items only when it is assigned to a control's ContextMenuStrip
    ''' property or opened from code.
    ''' </summary>
    Friend WithEvents cms_gvDetail As ContextMenuStrip
    Friend WithEvents btnSaveDetailItemsLayout As ToolStripMenuItem
    Friend WithEvents btnRestoreItemsDetailDefault As ToolStripMenuItem
    ''' <summary>
    ''' A typed table adapter fills and updates one table of the typed dataset, so loading data into
    ''' the grid needs its Fill call against FNBDataSet first.
    ''' </summary>
    Friend WithEvents AcCSDTableAdapter As FNBDataSetTableAdapters.AcCSDTableAdapter
    ''' <summary>
    ''' The field has the same name as its type, so FNBDataSet inside this class usually refers to
    ''' the instance rather than to the class.
    ''' </summary>
    Friend WithEvents FNBDataSet As FNBDataSet
    ''' <summary>
    ''' A standard WinForms DataGridView column, a separate kind from the DevExpress GridColumn
    ''' fields above; it is used only when added to a DataGridView.
    ''' </summary>
    Friend WithEvents QtyAdjDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents lblOrderID1 As Label
    Friend WithEvents lblDocumentNo1 As Label
    Friend WithEvents lblOrderID As Label
    Friend WithEvents lblDocumentNo As Label
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
    ''' <summary>
    ''' gbQty and panelNumber are containers, so hiding or disabling either one also hides or
    ''' disables every control placed inside it.
    ''' </summary>
    Friend WithEvents gbQty As GroupBox
    Friend WithEvents panelNumber As Panel
    Friend WithEvents Button20 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents btnQty4 As Button
    Friend WithEvents btnQty3 As Button
    Friend WithEvents btnQty2 As Button
    Friend WithEvents btnQty1 As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents btnQuantity As Button
    Friend WithEvents Label22 As Label
    ''' <summary>
    ''' TextBox.Text is always a string, so any arithmetic on the quantity must first parse it and
    ''' handle empty or non-numeric text.
    ''' </summary>
    Friend WithEvents txtQty As TextBox
    Friend WithEvents Button1 As Button

End Class
