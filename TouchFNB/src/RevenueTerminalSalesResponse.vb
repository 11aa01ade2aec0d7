''' <summary>
''' Holds the values of a terminal sales response as plain strings: a transaction code, a response
''' code and one property per numbered field. Each property is a simple get and set over a private
''' backing field. ResponseCodeList and the R_xx_Message constants list the response codes and their
''' display texts. They are paired only by name, and nothing in the class converts between a code
''' string, an enum member and a message. No property validates or parses its value, so whatever a
''' caller stores is returned unchanged.
''' </summary>
Public Class RevenueTerminalSalesResponse

    ''' <summary>
    ''' Each backing field pairs with the property of the same name without the leading F. All of
    ''' them are strings, including the amount, date and time values, so no conversion happens in
    ''' this class.
    ''' </summary>
    Private FF01_ApprovalCode As String
    Private FF02_ResponseText As String
    Private FF03_TransactionDate As String
    Private FF04_TransactionTime As String
    Private FF16_TerminalIdentificationNumber As String
    Private FF30_PrimaryAccountNumber As String
    Private FF40_AmountTransaction As String
    Private FF50_BatchNumber As String
    Private FF65_InvoiceNumber As String
    Private FFD1_MerchantNumber As String
    Private FFD2_CardIssuerName As String
    Private FFD3_RetrievalReferenceNo As String
    Private FFD4_IssuerID As String
    Private FFD9_STAN As String
    Private FFE0_ApplicationIdentifier As String
    Private FFE1_ApplicationName As String
    Private FFE2_Cryptogram As String
    Private FFE3_TVR As String
    Private FFE4_CVM As String
    Private FFE5_CVMDescription_Merchant As String
    Private FFE6_CVMDescription_Customer As String
    Private FFF1_PaymentIndicator As String
    Private FFQ0_QRTransactionID As String
    Private FFQ1_QRHostRetrievalReferenceNumber As String

    ''' <summary>
    ''' Members are numbered in declaration order starting at 1, not by the code in their name. R_00
    ''' is 1, R_05 is 6, R_12 is 7 and R_Y3 is 46, across 46 members. Converting a response code
    ''' such as "12" to an integer and then to this enum would give R_25, whose value is 12. Letter
    ''' codes such as ND or TO cannot be read as numbers at all. Only a name lookup, such as
    ''' [Enum].Parse on "R_" &amp; code, lines a code up with its member.
    ''' </summary>
    Enum ResponseCodeList
        R_00 = 1
        R_01
        R_02
        R_03
        R_04
        R_05
        R_12
        R_13
        R_14
        R_19
        R_21
        R_25
        R_30
        R_31
        R_41
        R_43
        R_51
        R_52
        R_53
        R_54
        R_55
        R_56
        R_58
        R_61
        R_63
        R_75
        R_76
        R_77
        R_78
        R_79
        R_80
        R_85
        R_89
        R_91
        R_94
        R_95
        R_96
        ''' <summary>
        ''' Letter codes follow the numeric ones and continue the same numbering, so R_ND is 38.
        ''' </summary>
        R_ND
        R_ED
        R_EN
        R_TO
        R_NA
        R_LC
        R_CE
        R_Y1
        R_Y3

    End Enum

    ''' <summary>
    ''' Every enum member has a constant with the same code in its name, but the link exists only
    ''' through naming. Texts are not unique: R_51 and R_ND both read "Declined !", and R_Y1 and
    ''' R_Y3 share one text. A message therefore cannot be mapped back to a single code. Only R_00,
    ''' R_Y1 and R_Y3 read as approvals.
    ''' </summary>
    Public Const R_00_Message As String = "Approved. Transaction completed successfully."
    Public Const R_01_Message As String = "Voice Referral. POS does not support this mode of operation."
    Public Const R_02_Message As String = "REFERRAL"
    Public Const R_03_Message As String = "Error Call Help-SN"
    Public Const R_04_Message As String = "Pick up Card"
    Public Const R_05_Message As String = "Do not Honour."
    Public Const R_12_Message As String = "Error Call Help-TR ! Invalid Transaction"
    Public Const R_13_Message As String = "Error-Call Help-AM ! Invalid Amount"
    Public Const R_14_Message As String = "Error-CallHelp-RE. Invalid Card Reader."
    Public Const R_19_Message As String = "Re-enter Transaction"
    Public Const R_21_Message As String = "No Transactions"
    Public Const R_25_Message As String = "Error-Call Help-NT ! Unable to locate record on file."
    Public Const R_30_Message As String = "Error-Call Help-FE ! Format Error."
    Public Const R_31_Message As String = "Sale Call-Help ! Bank not supported switch."
    Public Const R_41_Message As String = "This is a lost card !"
    Public Const R_43_Message As String = "This is a stolen card !"
    Public Const R_51_Message As String = "Declined !"
    Public Const R_52_Message As String = "No Cheque Acc"
    Public Const R_53_Message As String = "No Savings Acc"
    Public Const R_54_Message As String = "This is an expired card !"
    Public Const R_55_Message As String = "Incorrect PIN !"
    Public Const R_56_Message As String = "No Card Record !"
    Public Const R_58_Message As String = "Invalid Transaction !"
    Public Const R_61_Message As String = "Exceeds Limit !"
    Public Const R_63_Message As String = "Security Violation !"
    Public Const R_75_Message As String = "Pin Tried Exceed !"
    Public Const R_76_Message As String = "Error-Call Help ! Invalid Product Codes."
    Public Const R_77_Message As String = "Reconcile Error !"
    Public Const R_78_Message As String = "Transaction Not Found. Trace number not found !"
    Public Const R_79_Message As String = "Batch Already Open !"
    Public Const R_80_Message As String = "Bad Batch No !"
    Public Const R_85_Message As String = "Batch Not Found !"
    Public Const R_89_Message As String = "Bad Terminal ID !"
    Public Const R_91_Message As String = "Error-Call Help ! Issuer or switch inoperative !"
    Public Const R_94_Message As String = "Please Try Again ! Duplicate transmission"
    Public Const R_95_Message As String = "Batch Transfer(settlement) error."
    Public Const R_96_Message As String = "Error-Call Help ! System Malfunction"
    Public Const R_ND_Message As String = "Declined !"
    Public Const R_ED_Message As String = "Destination Error !"
    Public Const R_EN_Message As String = "Network Request Error !"
    Public Const R_TO_Message As String = "Timeout Error !"
    Public Const R_NA_Message As String = "Transaction not available."
    Public Const R_LC_Message As String = "Lost Carrier."
    Public Const R_CE_Message As String = "Communication Error"
    Public Const R_Y1_Message As String = "Approved Offline. Transaction completed successfully"
    Public Const R_Y3_Message As String = "Approved Offline. Transaction completed successfully"

    ''' <summary>
    ''' These are held as strings, not as ResponseCodeList, so an unknown or empty code is stored
    ''' without complaint.
    ''' </summary>
    Private FTransactionCode As String
    Private FResponseCode As String

    Public Property TransactionCode() As String
        Get
            Return FTransactionCode
        End Get
        Set(ByVal value As String)
            FTransactionCode = value
        End Set
    End Property

    Public Property ResponseCode() As String
        Get
            Return FResponseCode
        End Get
        Set(ByVal value As String)
            FResponseCode = value
        End Set
    End Property
    ''' <summary>
    ''' Every field property follows this pattern, with no trimming or null handling, so a field
    ''' that was never set reads back as Nothing.
    ''' </summary>
    Public Property F01_ApprovalCode() As String
        Get
            Return FF01_ApprovalCode
        End Get
        Set(ByVal value As String)
            FF01_ApprovalCode = value
        End Set
    End Property

    Public Property F02_ResponseText() As String
        Get
            Return FF02_ResponseText
        End Get
        Set(ByVal value As String)
            FF02_ResponseText = value
        End Set
    End Property
    Public Property F03_TransactionDate() As String
        Get
            Return FF03_TransactionDate
        End Get
        Set(ByVal value As String)
            FF03_TransactionDate = value
        End Set
    End Property
    Public Property F04_TransactionTime() As String
        Get
            Return FF04_TransactionTime
        End Get
        Set(ByVal value As String)
            FF04_TransactionTime = value
        End Set
    End Property
    Public Property F16_TerminalIdentificationNumber() As String
        Get
            Return FF16_TerminalIdentificationNumber
        End Get
        Set(ByVal value As String)
            FF16_TerminalIdentificationNumber = value
        End Set
    End Property
    Public Property F30_PrimaryAccountNumber() As String
        Get
            Return FF30_PrimaryAccountNumber
        End Get
        Set(ByVal value As String)
            FF30_PrimaryAccountNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as text. Nothing here links it to F40_Amount_Transaction on
    ''' RevenueTerminalSalesRequest, so any comparison between them must treat both as strings or
    ''' convert both.
    ''' </summary>
    Public Property F40_AmountTransaction() As String
        Get
            Return FF40_AmountTransaction
        End Get
        Set(ByVal value As String)
            FF40_AmountTransaction = value
        End Set
    End Property
    Public Property F50_BatchNumber() As String
        Get
            Return FF50_BatchNumber
        End Get
        Set(ByVal value As String)
            FF50_BatchNumber = value
        End Set
    End Property
    Public Property F65_InvoiceNumber() As String
        Get
            Return FF65_InvoiceNumber
        End Get
        Set(ByVal value As String)
            FF65_InvoiceNumber = value
        End Set
    End Property
    Public Property FD1_MerchantNumber() As String
        Get
            Return FFD1_MerchantNumber
        End Get
        Set(ByVal value As String)
            FFD1_MerchantNumber = value
        End Set
    End Property
    Public Property FD2_CardIssuerName() As String
        Get
            Return FFD2_CardIssuerName
        End Get
        Set(ByVal value As String)
            FFD2_CardIssuerName = value
        End Set
    End Property
    Public Property FD3_RetrievalReferenceNo() As String
        Get
            Return FFD3_RetrievalReferenceNo
        End Get
        Set(ByVal value As String)
            FFD3_RetrievalReferenceNo = value
        End Set
    End Property
    Public Property FD4_IssuerID() As String
        Get
            Return FFD4_IssuerID
        End Get
        Set(ByVal value As String)
            FFD4_IssuerID = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as given. This class does not pass the value to RevenueTerminalVoidSalesRequest.STAN.
    ''' </summary>
    Public Property FD9_STAN() As String
        Get
            Return FFD9_STAN
        End Get
        Set(ByVal value As String)
            FFD9_STAN = value
        End Set
    End Property
    Public Property FE0_ApplicationIdentifier() As String
        Get
            Return FFE0_ApplicationIdentifier
        End Get
        Set(ByVal value As String)
            FFE0_ApplicationIdentifier = value
        End Set
    End Property
    Public Property FE1_ApplicationName() As String
        Get
            Return FFE1_ApplicationName
        End Get
        Set(ByVal value As String)
            FFE1_ApplicationName = value
        End Set
    End Property
    Public Property FE2_Cryptogram() As String
        Get
            Return FFE2_Cryptogram
        End Get
        Set(ByVal value As String)
            FFE2_Cryptogram = value
        End Set
    End Property
    Public Property FE3_TVR() As String
        Get
            Return FFE3_TVR
        End Get
        Set(ByVal value As String)
            FFE3_TVR = value
        End Set
    End Property
    Public Property FE4_CVM() As String
        Get
            Return FFE4_CVM
        End Get
        Set(ByVal value As String)
            FFE4_CVM = value
        End Set
    End Property
    Public Property FE5_CVMDescription_Merchant() As String
        Get
            Return FFE5_CVMDescription_Merchant
        End Get
        Set(ByVal value As String)
            FFE5_CVMDescription_Merchant = value
        End Set
    End Property
    Public Property FE6_CVMDescription_Customer() As String
        Get
            Return FFE6_CVMDescription_Customer
        End Get
        Set(ByVal value As String)
            FFE6_CVMDescription_Customer = value
        End Set
    End Property
    Public Property FF1_PaymentIndicator() As String
        Get
            Return FFF1_PaymentIndicator
        End Get
        Set(ByVal value As String)
            FFF1_PaymentIndicator = value
        End Set
    End Property
    Public Property FQ0_QRTransactionID() As String
        Get
            Return FFQ0_QRTransactionID
        End Get
        Set(ByVal value As String)
            FFQ0_QRTransactionID = value
        End Set
    End Property
    Public Property FQ1_QRHostRetrievalReferenceNumber() As String
        Get
            Return FFQ1_QRHostRetrievalReferenceNumber
        End Get
        Set(ByVal value As String)
            FFQ1_QRHostRetrievalReferenceNumber = value
        End Set
    End Property
End Class
