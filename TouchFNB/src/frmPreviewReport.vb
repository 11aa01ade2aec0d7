Imports Stimulsoft.Report
Imports System.ComponentModel
Imports System.Collections.Generic

Imports System.Drawing.Printing
Imports AccessRCDB

Imports SmartAccLibrary.SmartAccountModule
Imports SmartAccLibrary.FinancialYearModule

Imports DevExpress.XtraGrid.Views.Base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control below is declared Friend WithEvents, so code anywhere in the assembly can
    ''' reach it. Assigning a new instance to one of these fields moves each Handles-clause handler
    ''' off the old control and onto the new one, and setting a field to Nothing detaches those
    ''' handlers.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Windows Forms RadioButtons that share one parent container uncheck each other automatically.
    ''' A CheckedChanged handler on them runs twice per switch, once for the button losing the check
    ''' and once for the one gaining it, so a handler should test Checked before acting.
    ''' </summary>
    Friend WithEvents rbIncompleteSales As System.Windows.Forms.RadioButton
    Friend WithEvents rbDailyTotal As System.Windows.Forms.RadioButton
    Friend WithEvents rbOnlineSales As System.Windows.Forms.RadioButton
    Friend WithEvents rbDailySummryOnlineSales As System.Windows.Forms.RadioButton
    Friend WithEvents rbDailySum As System.Windows.Forms.RadioButton
    Friend WithEvents rbDailyDetail As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These DevExpress PanelControls act as containers, and radio buttons are grouped by their
    ''' parent container, so moving a radio button to a different panel puts it in a separate
    ''' mutually exclusive group.
    ''' </summary>
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlLeft As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlLeftBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlLeftTop As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A DateEdit that has been cleared holds no date in its EditValue. Read these two boxes with
    ''' an empty check before building a date range from them.
    ''' </summary>
    Friend WithEvents dtpStaTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpEndTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ExpCalendar As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlRight As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The Sta and End combo boxes come in pairs by suffix: Terminal, SalesPerson, Cashier,
    ''' Customer and Waiter each have one of both. Their declarations are scattered rather than side
    ''' by side, so find a box's partner by its suffix.
    ''' </summary>
    Friend WithEvents cboEndTerminal As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndSalesPerson As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndCashier As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndCustomer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaWaiter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndWaiter As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A ComboBoxEdit's EditValue is typed as Object and can hold Nothing when no item or text has
    ''' been chosen, so convert it after a null check rather than with a direct cast.
    ''' </summary>
    Friend WithEvents cboColumnOrder As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboRowOrder As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ExpCondition As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStaCustomer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaSalesPerson As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaCashier As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaTerminal As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' TabControlPanel and TabItem come from DevComponents DotNetBar. A TabItem is the tab header
    ''' and a TabControlPanel is the page it shows, and the two are linked through the TabItem's
    ''' AttachedControl property.
    ''' </summary>
    Friend WithEvents TabControlPanel6 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tbCrossTerminalReport As DevComponents.DotNetBar.TabItem
    ''' <summary>
    ''' The rb, rd and rdb prefixes are mixed among these radio buttons, so searching for one tab's
    ''' buttons by a single prefix will miss some.
    ''' </summary>
    Friend WithEvents rdCrossTerm As System.Windows.Forms.RadioButton
    Friend WithEvents lblTerminalOnline As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rbCrossDailySum As System.Windows.Forms.RadioButton
    Friend WithEvents rbCrossDailySummryOnlineSales As System.Windows.Forms.RadioButton
    Friend WithEvents rbCrossDailyTotal As System.Windows.Forms.RadioButton
    Friend WithEvents rbCrossCollectionSum As System.Windows.Forms.RadioButton
    Friend WithEvents rbCrossSalesHourSum As System.Windows.Forms.RadioButton
    Friend WithEvents rbCrossSalesOrderHourSum As System.Windows.Forms.RadioButton
    Friend WithEvents rbCrossDepositCollection As System.Windows.Forms.RadioButton
    Friend WithEvents rbCrossDepositVoidSales As System.Windows.Forms.RadioButton
    Friend WithEvents TabControlPanel7 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabControlPanel8 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbOnlineCashierSession As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlineDailyTotal As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlineDailyCollection As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlinePOSBill As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlineVoucherCoupon As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlineDepositCollection As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlineOutGoing As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' tbOnlineReport is a TabItem, while the similarly named rdbOnlineReport below is a
    ''' RadioButton.
    ''' </summary>
    Friend WithEvents tbOnlineReport As DevComponents.DotNetBar.TabItem
    Friend WithEvents rdbOnlineReport As System.Windows.Forms.RadioButton
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents rdbOnlineDropOut As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlineCreditCard As System.Windows.Forms.RadioButton
    Friend WithEvents rdbOnlineFullTaxInvoice As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The rdbOnline buttons are declared in two runs separated by tab declarations.
    ''' RadioButton.Checked defaults to False, so none of them starts selected unless the designer
    ''' or code sets one.
    ''' </summary>
    Friend WithEvents rdbOnlineExchangeRefund As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' This connection is not declared WithEvents, so no Handles clause can attach to it, and any
    ''' handler for its events has to be added with AddHandler. Nothing in these declarations
    ''' creates it, so it stays Nothing until code assigns it. Once opened, it holds a database
    ''' connection until it is closed or disposed.
    ''' </summary>
    Private POSServer_SQLClient As SqlClient.SqlConnection

End Class
