' Declares the state of the main Windows Forms window, grouped into regions, with no methods of
' its own. Because frmMain is Partial and these are instance fields, every declaration of the
' class shares them directly. The Public fields can also be read or written by any code that holds
' the form.
Imports System.IO
Imports DevExpress.Printing
Imports DevExpress.XtraReports.UI
Imports ComLib.ClsFunc
Imports System.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' MenuBtn is Nothing until an array is allocated, so indexing it before then raises an
    ''' exception.
    ''' </summary>
    Private MenuBtn() As MenuTypeButton
    Private FSelectedMenuType As String
    Private FSelectedMenuCode As String
    Public sKeyboard As String
    Private sCurrentCat As String
    ''' <summary>
    ''' Both amounts are Decimal and start at 0, so they hold decimal values exactly rather than as
    ''' binary floating point.
    ''' </summary>
    Public mNetAmount As Decimal
    Public mAmount As Decimal

    ''' <summary>
    ''' These Booleans start False, and because they are Public, any code holding the form can set
    ''' them.
    ''' </summary>
    Public bRefund As Boolean
    Public bRefundFromDM As Boolean

#Region "Modifier & Modifier Group with Select Item Variable"
    'Modifier
#End Region

#Region "Customizable Customer Discount"
    Private fCustomerDiscount1 As Decimal
    Private fCustomerDiscount2 As Decimal
    Private fCustomerDiscount3 As Decimal
    Private fCustomerDiscount4 As Decimal
    Private iPriceCode As Integer
    Private sStockPriceBookMID As String
#End Region

#Region "Split Table "
    Public sLastDocNo As String
    Public sHoldDocNo As String
    ''' <summary>
    ''' drSplitTable is Nothing until it is assigned, not an empty array, so code must check it
    ''' before looping over its rows.
    ''' </summary>
    Public drSplitTable As DataRow()
    ''' <summary>
    ''' These three flags are typed String rather than Boolean, so they start as Nothing and are
    ''' compared as text.
    ''' </summary>
    Public IsSplitTableMaster As String
    Public IsSplitTableDetail As String
    Public IsSplitTableLastTrx As String
#End Region

#Region "Print Normal Customer Bill THEN Switch Order Item Printer"

    'Print Order
    Public sIsPrintHeader As String
    Public iPrintCount As Integer
    ''' <summary>
    ''' Dim at class level makes these fields Private to frmMain; all eleven sSQLBody strings start
    ''' as Nothing.
    ''' </summary>
    Dim sSQLBody As String
    Dim sSQLBody1 As String
    Dim sSQLBody2 As String
    Dim sSQLBody3 As String
    Dim sSQLBody4 As String
    Dim sSQLBody5 As String
    Dim sSQLBody6 As String
    Dim sSQLBody7 As String
    Dim sSQLBody8 As String
    Dim sSQLBody9 As String
    Dim sSQLBody0 As String
    Dim sSQLBodyToPrint As String
    Dim sDisplay As String
    ''' <summary>
    ''' iPrint is typed String despite its prefix, and iModQty below is Decimal, so rely on the
    ''' declared types rather than the prefixes.
    ''' </summary>
    Dim iPrint As String
    Dim iScanPrintNo As Integer
    Dim iMod As Integer
    Dim iScanItemNo As Integer
    Dim sStkModItem As String
    Dim sModNextModItem As String
    Dim sCurModItem As String
    Dim sIsFixModGrpQty As String
    Dim iModQty As Decimal
    ''' <summary>
    ''' sModGrpBtn holds only a reference to a DevExpress button and is Nothing until one is
    ''' assigned.
    ''' </summary>
    Dim sModGrpBtn As DevExpress.XtraEditors.SimpleButton
    Dim iCurPositionNo As Integer

#End Region

#Region "ICP/ICD"
#End Region

#Region "refund deposit"
    Public bIsRefundDeposit As Boolean
#End Region

#Region "SmartPOS to get SmartPOS Settings"
    ''' <summary>
    ''' Both objects are Nothing until they are created and assigned, so their members cannot be
    ''' used before then.
    ''' </summary>
    Public FSmartPOSLib As SmartPOSLib
    Public FPOSPromotionManager As POSPromotionManager
#End Region

#Region "SmartIncard for Renew"
    Public bIsSmartInCardRenew As Boolean
    Public bIsSmartInCardRenewRefund As Boolean
    Public isMifareTopup As Boolean
    Public dMifareTopupValue As Decimal
    Public isInCardPrepaidTopup As Boolean
    Public isInCardPrepaidTopupRefund As Boolean
    ''' <summary>
    ''' These Decimal values all start at 0.
    ''' </summary>
    Public dInCardPrepaidTopupValue As Decimal
    Public bIsUndoSale As Boolean
    Public dSmartInCardItemPrice As Decimal
    Public dSmartInCardTopUpItemPrice As Decimal
    Public sInDoc As String
    Public sInDocRecovery As String
    Public fRefundOtherAmount As Decimal
    Public IsCancelPayment As Boolean
    Public IncardCardType As Integer
    Public InCardPackageId As String
    Public sLastTrxINCardNo As String
#End Region

#Region "TouchNGO Refund"
    Public TouchNGORefundTransactionNumber As String
    Public TouchNGORefundAmount As Decimal
#End Region

#Region "RazerPay Refund"
    Public RazerPayRefundTransactionNumber As String
    Public RazerPayRefundAmount As Decimal
#End Region

#Region "GST Alert"
#End Region

#Region "Runner Trx No"
    Public EwalletType As String
    Public EwalletApprovalCode As String
    Public EwalletRefundAmount As Decimal
    Public EwalletCardNo As String
#End Region

#Region "Auto Generator Item"
    Public sBarcodeAutoGen As String
    Public dUomQtyAutoGen As Decimal
    Public bIsGenNewDetailRowAuto As Boolean
#End Region

#Region "Online order"

#End Region

#Region "Refund Revenue Payment"
#End Region

#Region " checking POS Touch from SmartAcc"
    ''' <summary>
    ''' CompanyID is Private, so only frmMain's own code can read or set it.
    ''' </summary>
    Private CompanyID As String
#End Region

#Region " Lalamove "
#End Region

#Region "Survey"
    Public IsDoneSurvey As Boolean
#End Region

#Region "RMS"
    Public IsRMSTrx As Boolean
#End Region

#Region "Payment flag"
    Public IsMainPaymentProcess As Boolean
#End Region

#Region "Skip 0 Price Item"
#End Region

#Region "CrossTerminal Payment"
#End Region

    ''' <summary>
    ''' CurrentSearchBarcode is Public and starts as Nothing.
    ''' </summary>
    Public CurrentSearchBarcode As String
End Class
