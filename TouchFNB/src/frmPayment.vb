' Declares the payment form's controls and its state: running tender totals, document numbers, the
' selected payment type and its flags, and values carried for card, QR, delivery and refund
' payments.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports TouchFNB.Lalamove.Lalamove
Imports TouchFNB.Logistic
Imports System.Xml.Serialization
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.Threading
Imports RevenueMonsterSDK
Imports TouchFNB.TouchFNB
Imports SarawakPayAPI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPayment
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers with Handles clauses attach to these controls, and assigning a new
    ''' control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rdDeposit As System.Windows.Forms.RadioButton
    Friend WithEvents rdPayment As System.Windows.Forms.RadioButton
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkNoAwardCoupon As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Shared, so a single flag is held for every instance of the form rather than one per window.
    ''' </summary>
    Private Shared FIsFormOpened As Boolean

    ''' <summary>
    ''' Friend, so other code in the same assembly can read or set it, unlike the Dim fields, which
    ''' are private to the class.
    ''' </summary>
    Friend mNetAmount As Decimal
    Friend ctrCurr As Control

    ''' <summary>
    ''' Decimal fields start at zero and String fields start at Nothing, not an empty string, until
    ''' they are assigned.
    ''' </summary>
    Dim fCash As Decimal
    Dim fCard As Decimal
    Dim fOther As Decimal
    Dim fEntertainment As Decimal
    Dim fDiscount As Decimal
    Dim fBankCharges As Decimal
    Dim fTaxAmt As Decimal
    Dim fTax1Amt As Decimal
    Dim iTimer As Integer

    Dim sdocumentNo As String
    Dim sStartDocNo As String

    Dim bPayment As Boolean

    Dim bPayDeposit As Boolean

    Public DiscountCode As String

    ''' <summary>
    ''' Declared without a size, so the array is Nothing until it is created, and indexing it before
    ''' then throws.
    ''' </summary>
    Dim PaymentTypeBtn() As PaymentTypeButton
    Dim FSelectedPaymentType As String
    Dim FSelectedPaymentValue As Decimal
    Dim FSelectedPaymentCode As String
    Dim FSelectedIsForceBankName As String
    Dim FSelectedIsForceCardNo As String
    Dim FSelectedIsForceApprovalCode As String
    Dim FIsForceCheckUniqueCardNo As String
    Dim FIsEnableDeposit As String

    Public sInCardPassword As String

    Public InCardPass As frmInCardPassword
    Public InCardID As String

    Dim InCardPasswordForm As frmInCardPassword

    Public bINCardVoucherVerify As Boolean
    Public sINCardVoucherCode As String
    Public sOrderID As String
    Public sOrderStatus As String
    Public sPinNumber As String       'this is to store to Lalamove DeliveryServices pinnumber
    ''' <summary>
    ''' Shared like FIsFormOpened, so these two values are common to every instance of the form.
    ''' </summary>
    Private Shared mRespLength As Short
    Private Shared mRespState As Byte
    Private TouchNGoPort As String
    Private TouchNGOAccessCode As String
    Private TouchNGoTerminalID As String


    Public RefundOrignalDocumentNo As String
    Public FassPayTransactionNumber As String   'OuterTransactionNo(RefundOriDocumentNo)
    Public FassPayTransactionID As String       'TransactionLogID
    Public FassPayPaymentCode As String         'PaymentTypeBtn Code (FassPayID)
    Public RefundAmount As Decimal              'Refund amount
    Public sRevenueCardType As String
    Public sPineLabsCardType As String
    Public bIsPineLabsRequestSuccess As Boolean = False
    ''' <summary>The DuitNow QR (Base64 image) of the payment that frmSppQRPay shows.</summary>
    Public sQRImageBase64 As String
    Public SRazerPayChannelID As String
    Public SRazerPayCardName As String

End Class
