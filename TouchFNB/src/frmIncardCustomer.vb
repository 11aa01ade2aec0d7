' Declares the controls and public fields of a Windows Forms form class that uses DevExpress
' editors alongside standard WinForms controls. The class is partial and marked DesignerGenerated,
' so these declarations combine with any other part declaring frmIncardCustomer into one type.
' Controls are Friend WithEvents, so methods can attach to their events through Handles clauses.
' The public fields form plain shared state on each form instance that any holder of the instance
' can read or assign.
Imports System.Data.SqlClient
Imports SmartIMSConnectionLib
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports SmartAccLibrary
Imports Newtonsoft.Json
Imports System.Web

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIncardCustomer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components owned by the form, following the designer pattern where owned
    ''' components are disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend limits access to the same assembly, and WithEvents rewires any Handles-bound handlers
    ''' whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents btnSalesRecord As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckCardBalance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIncardPointRedemption As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStampRedeem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPackage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIDNO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SeparatorControl7 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents lblRegisteredOutlet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblExpiryDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PnlLeft As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlCenter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' DataColumn fields declared on the form, kept as fields so they can be referenced directly by
    ''' name.
    ''' </summary>
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents btnVerifyMember As System.Windows.Forms.Button
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents btnPointHistory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblSalutation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLastName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fpnlVerifyStatus As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents picVerify As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblVerifyText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picBirthdayMonth As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblPMRLink As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents DataColumn46 As System.Data.DataColumn

    ''' <summary>
    ''' Public String fields start as Nothing until code assigns them, so readers must allow for a
    ''' null value.
    ''' </summary>
    Public SelfRegPin As String
    Public sEmail As String
    Public sRemark As String
    Public sRemark2 As String
    Public sName As String
    Public sMobileNo As String
    Public sAddress1 As String
    Public sAddress2 As String
    Public sCity As String
    Public sPostCode As String
    Public sState As String
    Public sCountry As String
    Public sIDType As String
    Public sIDNo As String
    Public sSalutation As String
    Public sLastName As String
    ''' <summary>
    ''' Boolean fields default to False when not assigned.
    ''' </summary>
    Public INCardIsDefaultEmail As Boolean
    Public VoucherCardPinEn As Boolean
    Public EReceipt As Boolean
    ''' <summary>
    ''' Like the strings above, these stay Nothing unless set before use.
    ''' </summary>
    Public INCardCardType_Offline As String
    Public INCardAcINCardPackageID_Offline As String
End Class
