''' <summary>
''' Holds a payment terminal's sales response as a flat set of string properties, one for each
''' numbered field from F01_ to F33_. It does no parsing or checking of its own. Every property
''' starts as an empty string, so a field that is never filled in reads back as "" rather than
''' Nothing and can be joined or compared without a null check.
''' </summary>
Public Class PineLabsTerminalSalesResponse

    Public Property F01_BillingReferenceNumber As String = ""
    Public Property F02_ApprovalCode As String = ""
    Public Property F03_HostResponse As String = ""
    Public Property F04_CardNumber As String = ""
    Public Property F05_ExpirationDate As String = ""
    Public Property F06_CardHoldersName As String = ""
    Public Property F07_CardType As String = ""
    Public Property F08_InvoiceNumberOrEDC_ROC As String = ""
    Public Property F09_BatchNumberOrEDC_BatchID As String = ""
    Public Property F10_TerminalID As String = ""
    Public Property F11_LoyalthyPointsAwarded As String = ""
    Public Property F12_Remark As String = ""
    Public Property F13_TransactionAcquirerName As String = ""
    Public Property F14_MerchantID As String = ""
    Public Property F15_RetrievalReferenceNumber As String = ""
    Public Property F16_CardEntryMode As String = ""
    Public Property F17_PrintCardHoldersNameOnReceipt As String = ""
    Public Property F18_MerchantName As String = ""
    Public Property F19_MerchantAddress As String = ""
    Public Property F20_MerchantCity As String = ""
    Public Property F21_PlutusVersion As String = ""
    ''' <summary>
    ''' F22_ through F33_ carry only their position number and, like the named fields, start as an
    ''' empty string.
    ''' </summary>
    Public Property F22_ As String = ""
    Public Property F23_ As String = ""
    Public Property F24_ As String = ""
    Public Property F25_ As String = ""
    Public Property F26_ As String = ""
    Public Property F27_ As String = ""
    Public Property F28_ As String = ""
    Public Property F29_ As String = ""
    Public Property F30_ As String = ""
    Public Property F31_ As String = ""
    Public Property F32_ As String = ""
    Public Property F33_ As String = ""

End Class
