''' <summary>
''' Holds one terminal response as a flat set of string fields, numbered F01 to F38 in the order
''' their names give. The fields cover approval and host results, card and merchant details, batch
''' and invoice identifiers, reward figures, transaction date and time, and several reserved slots.
''' Nothing here parses or validates a value: each property is a plain auto-property that a caller
''' fills in and reads back. Each one starts as an empty string rather than Nothing, so a field the
''' response never supplied can be compared or concatenated without a null check. Amounts, points
''' and dates all stay as text, and converting them is up to the reader.
''' </summary>
Public Class PIneLabsTerminalQRSalesResponse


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
    Public Property F22_UPIOrBharatQR As String = ""
    Public Property F23_RewardRedeemedAmount As String = ""
    Public Property F24_RewardRedeemedPoint As String = ""
    Public Property F25_RewardBalanceAmount As String = ""
    Public Property F26_RewardBalancePoints As String = ""
    Public Property F27_ChargeSlipPrintDataInTagValueFormat As String = ""
    Public Property F28_RFU1OrCouponCodeOrLoyaltyCardNumber As String = ""
    Public Property F29_AmountProcessedSuccessfullybyPlutus As String = ""
    Public Property F30_RFU3 As String = ""
    Public Property F31_RFU4 As String = ""
    Public Property F32_DateOfTransaction As String = ""
    Public Property F33_TimeofTransaction As String = ""
    Public Property F34_PlutusTransactionID As String = ""
    Public Property F35_RFU5 As String = ""
    Public Property F36_RFU6 As String = ""
    Public Property F37_RFU7 As String = ""
    Public Property F38_OrigBillDetails As String = ""


End Class
