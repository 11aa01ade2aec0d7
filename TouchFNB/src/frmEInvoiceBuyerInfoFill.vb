' Designer-side half of a Windows Forms dialog for capturing buyer details for an e-invoice. It
' declares DevExpress editors for the buyer's name, TIN, ID numbers, address and contact fields,
' and combo boxes for ID type and state. It also declares status labels, action buttons, a
' Stimulsoft report and a bar manager with a popup menu of three TIN items. Alongside the controls
' it keeps three public fields that other code can read or set: a state table taken from frmMain's
' dataset, a document number and a TIN-verified flag. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEInvoiceBuyerInfoFill
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses, and Friend
    ''' keeps them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents txtBuyerContact As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerPostal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerSST As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerBRN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerArmy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerPassport As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerNRIC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerTIN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBuyerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbIDType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents grpAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grpID As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboBuyerState As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInvoiceCreatedDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAcceptanceStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblValidationStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSendEInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRetrieveStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveNGenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDocumentno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rptCashSales As Stimulsoft.Report.StiReport
    Friend WithEvents btnChangeStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSubmitEInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnValidate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnGeneralTinList As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The popup menu and the three bar button items after it are separate components from the
    ''' on-form buttons, so they are declared here rather than placed on a panel.
    ''' </summary>
    Friend WithEvents popGeneralTIN As DevExpress.XtraBars.PopupMenu
    Friend WithEvents bbtnGeneralTin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnForeignTin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnGovTin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnDesign As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The field initializer runs at construction, before InitializeComponent. DataTable is a
    ''' reference type, so this field points at the same table object held in frmMain.FNBDataSet
    ''' rather than at a copy, and row changes made through it show up in that dataset.
    ''' </summary>
    Public dtState As DataTable = frmMain.FNBDataSet.AcEInvoiceAddressState
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations on it do not hit a null
    ''' reference before a value is assigned.
    ''' </summary>
    Public sDocumentno As String = ""
    ''' <summary>
    ''' Each new instance of the form starts with this flag False.
    ''' </summary>
    Public isTINVerified As Boolean = False

    ''' <summary>
    ''' The VB compiler runs the field initializers above before this body, so dtState is already
    ''' set when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form.Dispose run even if disposing the component container
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True) and only
            ' when the container exists. On the finalizer path, managed objects are left to their
            ' own finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
