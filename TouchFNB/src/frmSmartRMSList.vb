' Declares the designer half of a Windows Forms dialog built from DevExpress panels, text edits,
' labels and buttons, plus a serial port and a timer, and holds the form's own state. Its Dispose
' override releases the designer component container and then hands off to the base form. Three
' arrays of RMSButtonList hold button sets for successive layers, and two flags are paired with
' the second and third layers. The remaining fields keep data rows, a card-reader library and its
' response, response strings, document numbers, a transaction time and tick counters.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Base
Imports Newtonsoft.Json
Imports RevenueMonsterSDK
Imports System.IO.Ports
Imports System.Threading
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' The container is released only on explicit disposal, not during finalization, and it
            ' stays Nothing when no designer components were added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal runs on every path, so the form's window handle and child controls are
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlLeft As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlRight As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtServiceProvider As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Amount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAccount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtService As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnlButtonListFrame As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlButtonListing As System.Windows.Forms.Panel
    Friend WithEvents lblListType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlButtonListing2 As System.Windows.Forms.Panel
    Friend WithEvents pnlButtonListing3 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblChange As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCash As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCash As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtChange As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlFillInfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnVerify As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtReference1Conf As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtReference4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtReference3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtReference2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtReference1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCancelBiller As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaxAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMinAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProductCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckBalance As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Declaring the serial port WithEvents lets Handles clauses in the form's code attach to its
    ''' events.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents pnlTNGChkBalance As System.Windows.Forms.Panel
    Friend WithEvents txtCardBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCardID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnChkBalance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCloseChkBalance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTouchNGo1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlTouchNGoStatus As System.Windows.Forms.Panel
    Friend WithEvents picTNG As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlRightContainer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlRightContainerTitle As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblRightTitle As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is a Windows Forms timer, so its Tick event is raised on the UI thread and handlers can
    ''' touch controls directly.
    ''' </summary>
    Friend WithEvents tmTNGReload As System.Windows.Forms.Timer

    ''' <summary>
    ''' The three layer arrays are Nothing until assigned, so code that reads them before they are
    ''' filled would hit a null reference.
    ''' </summary>
    Private FirstLayerButtons() As RMSButtonList
    Private SecondLayerButtons() As RMSButtonList
    Private ThirdLayerButtons() As RMSButtonList
    Private TouchNGoCheckBalanceButton As RMSButtonList
    ''' <summary>
    ''' Both disposal flags start as False.
    ''' </summary>
    Private IsDisposeButton2 As Boolean
    Private IsDisposeButton3 As Boolean
    ''' <summary>
    ''' At class level Dim declares a Private field, so drRMS is visible only inside this form,
    ''' unlike the Public dRow below.
    ''' </summary>
    Dim drRMS As DataRow
    ''' <summary>
    ''' Being Public, dRow can be set by the caller before the form is shown.
    ''' </summary>
    Public dRow As DataRow
    Private CurrentActiveAPI As String
    ''' <summary>
    ''' TNGLIB and TouchNGoResponse are Public, so code outside the form can read or replace them.
    ''' </summary>
    Public TNGLIB As TouchNGoLib
    Public TouchNGoResponse As TouchNGoCardReaderResponse
    Private SAMMarriesResponse As String
    Private TouchNGoReloadResponse As String
    Private IsErrorOccurs As Boolean
    Private IsSubmitTA600 As Boolean
    Private IsTimeOutT300 As Boolean
    Private T200TransNo As String
    Private CurrentFailResponse As String
    Private FDocumentNo As String
    Private FReferenceDocumentNo As String
    Private IsDoneSamMaries As Boolean
    ''' <summary>
    ''' TrxDatetime holds DateTime.MinValue until it is assigned.
    ''' </summary>
    Private TrxDatetime As DateTime
    Private TriggerThirdLayerButtonClick As Boolean
    ''' <summary>
    ''' Both tick counters start at zero.
    ''' </summary>
    Private TickType As Integer
    Private TickSec As Integer
    ''' <summary>
    ''' Like drRMS, this Dim field is Private and starts as Nothing rather than an empty string.
    ''' </summary>
    Dim sMessageReceived As String

End Class
