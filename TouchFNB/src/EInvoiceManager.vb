Imports SmartEInvoiceRestClient.SmartEInvoiceRestClient
Imports SmartIMSConnectionLib

''' <summary>
''' The shop's link to MyInvois. InitData reads the active e-invoice store (credentials, login
''' option, soft certificates) and the active e-invoice project (API and portal addresses,
''' document version) from the back office; DoLogin gets the API token; GetEInvoiceTransaction
''' reads a document's AcEInvoiceTransactionM and AcEInvoiceTransactionD rows there.
''' </summary>
Public Class EInvoiceManager

    ''' <summary>TPS: the taxpayer logs in and signs itself. IS: an intermediary acts for the taxpayer.</summary>
    Public Enum ClientLoginOptions
        TPS
        [IS]
    End Enum

    Public Class EInvoiceSubmissionDateInfo
        Public dCurrentDocumentDate As Date
        Public dProposedEInvoiceDocumentDate As Date
        Public bIsdateChanged As Boolean
    End Class

    ''' <summary>MyInvois refuses a document issued more than 72 hours before it is submitted.</summary>
    Public Shared ReadOnly SubmissionWindow As TimeSpan = TimeSpan.FromHours(72)

    Public Property AcEInvoiceStoreID As String = ""
    Public Property EInvoiceVersion As String = ""
    Public Property ApiBaseUrl As String = ""
    Public Property InvoicingPortalUrl As String = ""
    Public Property ClientID As String = ""
    Public Property ClientSecret As String = ""
    Public Property TaxpayerTIN As String = ""
    Public Property ClientLoginOptionEnum As ClientLoginOptions = ClientLoginOptions.TPS
    Public Property TaxpayerSoftCertFileName As String = ""
    Public Property TaxpayerSoftCertFilePassword As String = ""
    Public Property TaxpayerSoftCertFileAttachment As Byte()
    Public Property IntermediarySoftCertFileName As String = ""
    Public Property IntermediarySoftCertFilePassword As String = ""
    Public Property IntermediarySoftCertFileAttachment As Byte()

    Public Property IsReadyToUse As Boolean
    Public Property IsLoginSuccess As Boolean
    Public Property myAPIClient As MyInvoisApiClient
    Public Property myLoginResponse As MyInvoisLoginResponse

    ''' <summary>Reads the active store and project; IsReadyToUse tells whether both were found.</summary>
    Public Sub InitData()
        Dim errors As New SmartAccErrMsgList
        Dim dtStore As DataTable = New SmartCommand("Select Top 1 * From AcEInvoiceStore Where IsActive='Y'").ExecuteDataTable(errors)
        Dim dtProject As DataTable = New SmartCommand("Select Top 1 * From AcEInvoiceProject Where IsActive='Y'").ExecuteDataTable(errors)
        IsReadyToUse = dtStore IsNot Nothing AndAlso dtStore.Rows.Count > 0 AndAlso dtProject IsNot Nothing AndAlso dtProject.Rows.Count > 0
        If Not IsReadyToUse Then Return

        Dim store As DataRow = dtStore.Rows(0)
        Dim project As DataRow = dtProject.Rows(0)
        AcEInvoiceStoreID = store("AcEInvoiceStoreID").ToString
        ClientID = store("ClientID").ToString
        ClientSecret = store("ClientSecret").ToString
        TaxpayerTIN = store("TaxpayerTIN").ToString
        ClientLoginOptionEnum = If(store("ClientLoginOption").ToString.Trim.ToUpper = "IS", ClientLoginOptions.IS, ClientLoginOptions.TPS)
        TaxpayerSoftCertFileName = store("TaxpayerSoftCertFileName").ToString
        TaxpayerSoftCertFilePassword = store("TaxpayerSoftCertFilePassword").ToString
        TaxpayerSoftCertFileAttachment = TryCast(store("TaxpayerSoftCertFileAttachment"), Byte())
        IntermediarySoftCertFileName = store("IntermediarySoftCertFileName").ToString
        IntermediarySoftCertFilePassword = store("IntermediarySoftCertFilePassword").ToString
        IntermediarySoftCertFileAttachment = TryCast(store("IntermediarySoftCertFileAttachment"), Byte())
        EInvoiceVersion = project("EInvoiceVersion").ToString.Trim
        ApiBaseUrl = project("ApiBaseUrl").ToString.Trim
        InvoicingPortalUrl = project("InvoicingPortalUrl").ToString.Trim.TrimEnd("/"c)
        myAPIClient = New MyInvoisApiClient(ApiBaseUrl) With {.OnBehalfOf = If(ClientLoginOptionEnum = ClientLoginOptions.IS, TaxpayerTIN, "")}
    End Sub

    Public Async Function DoLogin() As Task
        IsLoginSuccess = False
        If Not IsReadyToUse Then Return
        myLoginResponse = Await myAPIClient.Login(ClientID, ClientSecret)
        IsLoginSuccess = Not String.IsNullOrEmpty(myLoginResponse.access_token)
    End Function

    ''' <summary>The document's e-invoice master row and its lines, or Nothing when it has no e-invoice record.</summary>
    Public Function GetEInvoiceTransaction(sDocumentNo As String) As DataSet
        Dim errors As New SmartAccErrMsgList
        Dim cmdMaster As New SmartCommand("Select * From AcEInvoiceTransactionM Where DocumentNumber=@DocumentNumber#s")
        cmdMaster.SetParameter("DocumentNumber", sDocumentNo)
        Dim dtMaster As DataTable = cmdMaster.ExecuteDataTable(errors)
        If dtMaster Is Nothing OrElse dtMaster.Rows.Count = 0 Then Return Nothing

        Dim cmdDetail As New SmartCommand("Select * From AcEInvoiceTransactionD Where AcEInvoiceTransactionMID=@AcEInvoiceTransactionMID#s")
        cmdDetail.SetParameter("AcEInvoiceTransactionMID", dtMaster.Rows(0)("AcEInvoiceTransactionMID").ToString)
        Dim dtDetail As DataTable = cmdDetail.ExecuteDataTable(errors)

        Dim ds As New DataSet
        dtMaster.TableName = "AcEInvoiceTransactionM"
        ds.Tables.Add(dtMaster)
        dtDetail.TableName = "AcEInvoiceTransactionD"
        ds.Tables.Add(dtDetail)
        Return ds
    End Function

    ''' <summary>
    ''' A document issued well within the submission window keeps its date; one within an hour of
    ''' its end, or past it, is given the present time, and bIsdateChanged tells the caller to
    ''' store it.
    ''' </summary>
    Public Sub CalculateEinvoiceSubmissionDate(info As EInvoiceSubmissionDateInfo)
        Dim now As Date = Date.Now
        If now - info.dCurrentDocumentDate > SubmissionWindow - TimeSpan.FromHours(1) Then
            info.dProposedEInvoiceDocumentDate = now
            info.bIsdateChanged = True
        Else
            info.dProposedEInvoiceDocumentDate = info.dCurrentDocumentDate
            info.bIsdateChanged = False
        End If
    End Sub
End Class
