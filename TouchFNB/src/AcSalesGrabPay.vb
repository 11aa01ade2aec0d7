' Reads the Razer invoice store configuration for the current terminal and defines the data shapes
' for a direct payment link record. AcCSMRazerDirectPaymentLink holds one document's link, SMS,
' payment and sync state. AcRazerInvoiceStoreRepo queries AcRazerInvoiceStore for the location and
' terminal in DefaultSetting. It copies the first matching row into an AcRazerInvoiceStoreSetting,
' passing the stored merchant key through DecryptData on the way.
Imports System.Data.SqlClient
Imports SmartIMSConnectionLib

Public Class AcCSMRazerDirectPaymentLink


    Property DocumentNo As String

    Property invoiceId As String
    Property AcLocationID As String
    Property AcTerminalID As String
    Property AcPersonalID As String
    Property PaymentLink As String
    Property SmsSendStatus As String
    Property ErrorCode As String
    Property ErrorDescription As String
    Property MsgID As String

    Property checksum As String

    Property PaymentLinkCreatedDateTime As DateTime
    Property PaymentLinkExpiredDateTime As DateTime

    Property PaymentStatus As String
    Property PaymentAmount As Decimal

    Property ResponseChecksum As String
    Property ResponseJson As String
    Property IsSync As String
    Property CreateDate As DateTime
    Property EditDate As DateTime
    Property CreateBy As String

    Property EditBy As String

End Class

Public Class AcRazerInvoiceStoreRepo
    Private _conn As String
    ''' <summary>
    ''' This field initializer runs when the repo is constructed, so the location and terminal are
    ''' the DefaultSetting values at that moment; changing DefaultSetting later does not affect an
    ''' existing instance.
    ''' </summary>
    Dim selectQueryStatement As String = "
SELECT TOP 1 
MerchantID  
,MerchantKey  
,ServiceUrlProduction
,IsPaymentLinkNeverExpired
,PaymentLinkExpiredInDays
,AcPaymentCode
,IsActive 
FROM [dbo].[AcRazerInvoiceStore]
Where AcLocationID = " & stQuotedStr(DefaultSetting.sDefaultCounter) & " and AcTerminalID = " & stQuotedStr(DefaultSetting.sTerminal) & "
"

    Public Sub New(ByVal connectionString As String)
        _conn = connectionString
    End Sub

    ''' <summary>
    ''' Returns Nothing when no row matches the current location and terminal, so callers must check
    ''' for Nothing before reading any setting.
    ''' </summary>
    Public Function GetRecord() As AcRazerInvoiceStoreSetting
        Try
            Using dbObj As New SqlClient.SqlConnection(_conn)
            dbObj.Open()

            Dim selectCommand As String

            selectCommand = selectQueryStatement

            Dim dbCommand As New SqlClient.SqlCommand(selectCommand, dbObj)
            Dim dbDataAdapter As New SqlClient.SqlDataAdapter(dbCommand)
            Dim dbDataSet As New DataSet

            dbDataAdapter.Fill(dbDataSet)

            Dim pd As AcRazerInvoiceStoreSetting = Nothing
            Dim dataTable As DataTable = dbDataSet.Tables(0)
            If dataTable.Rows.Count > 0 Then
                Dim row As DataRow = dataTable.Rows(0)
                pd = New AcRazerInvoiceStoreSetting()
                ' Each column is converted implicitly on assignment, so a NULL in any of these
                ' columns throws an InvalidCastException instead of leaving the property empty.
                pd.MerchantID = row("MerchantID")


                ' The key is stored encrypted, and only the DecryptData result is kept on the
                ' returned setting.
                Dim encryptedMerchantKey As String = row("MerchantKey").ToString()
                Dim decryptedMerchantKey As String = DecryptData(encryptedMerchantKey)
                pd.MerchantKey = decryptedMerchantKey

                pd.ServiceUrlProduction = row("ServiceUrlProduction")
                pd.IsPaymentLinkNeverExpired = row("IsPaymentLinkNeverExpired")
                pd.PaymentLinkExpiredInDays = row("PaymentLinkExpiredInDays")
                pd.AcPaymentCode = row("AcPaymentCode")
                pd.IsActive = row("IsActive")
            End If

            Return pd
            End Using

        Catch ex As Exception
            ' The exception is rethrown unchanged, and the Using block has already closed the
            ' connection by the time it reaches the caller.
            Throw
        End Try
    End Function
End Class

Public Class AcRazerInvoiceStoreSetting

    Property MerchantID As String
    Property MerchantKey As String
    Property ServiceUrlProduction As String
    Property IsPaymentLinkNeverExpired As String
    Property PaymentLinkExpiredInDays As Integer
    Property AcPaymentCode As String
    Property IsActive As String
End Class
