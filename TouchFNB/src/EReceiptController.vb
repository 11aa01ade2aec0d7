Imports Stimulsoft.Report

''' <summary>
''' Sends a document to a customer after the sale: by e-mail through the shop's mail settings
''' and e-receipt mail template, with the document as a PDF, or by WhatsApp through a
''' click-to-chat link holding the WhatsApp template's text. sMode names the document, for
''' example "EInvoice", whose data the caller passes in; it picks the report Report\{sMode}Format.mrt.
''' </summary>
Public Class EReceiptController

    ''' <summary>
    ''' Returns the receipt's member and customer fields from AcCSM, or Nothing when no cash sale
    ''' has that document number.
    ''' </summary>
    Public Function QueryCashSalesMemberInfo(sReceiptNo As String) As DataRow
        Dim cmd As New SmartPOSCommand("Select Top 1 DocumentNo, CardID, CustomerName, ShipTel1, InCardNo, InCardName From AcCSM Where DocumentNo=@DocumentNo#s")
        cmd.SetParameter("DocumentNo", sReceiptNo, True)
        Dim dt As DataTable = cmd.ExecuteDataTable()
        Return If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
    End Function

    ''' <summary>
    ''' Throws when no mail setting exists. The receipt number, company name and customer name
    ''' replace the template's placeholders in the subject and both bodies before sending. The
    ''' result is shown in a wait dialog and also returned.
    ''' </summary>
    Public Function GenerateEmailToCustomer(sName As String, sEmail As String, sReceiptNo As String, sCompanyName As String, sMode As String, dsData As DataSet) As Boolean
        Dim settings As MailBeeEmailSetting = New MailBeeEmailSettingDBRepo().GetMailBeeSetting(frmLogin.ConnectionString)
        If settings Is Nothing Then Throw New InvalidOperationException("No e-mail setting (AcPOSEReceiptEmailSetting) to send with.")
        Dim message As AcPOSEReceiptEmailMessage = New AcPOSEReceiptEmailMessageRepo().GetMailMessage(frmLogin.ConnectionString)
        Dim merger = MailBeeMailTextMergerFactory.GetInstance.CreateTextMergerByDictionary(MergeData(sReceiptNo, sCompanyName, sName))
        message.EmailSubject = merger.MergeTextWithDictionary(message.EmailSubject)
        message.EmailMessageBodyHTML = merger.MergeTextWithDictionary(message.EmailMessageBodyHTML)
        message.EmailMessageBodyPlainText = merger.MergeTextWithDictionary(message.EmailMessageBodyPlainText)

        Dim report As New StiReport
        report.Load(Application.StartupPath + "\Report\" + sMode + "Format.mrt")
        report.RegData(dsData)
        ' The report must be rendered before the export, or the PDF would hold no pages.
        report.Render(False)
        Dim pdf As Byte() = MailBeeEmailContainer.GetInstance().GetMailBeeEmailAttachmentInstance.ExportReportForMailBee(report)

        Dim manager As New MailBeeEmailManager(settings, merger)
        ' The attachment name joins customer, receipt and document, for example
        ' "Ali_R001_EInvoice.pdf".
        Dim sent = manager.Send_EReceiptMail_WithByteAttachment(message, New EmailRecipient(sEmail, sName), String.Format("{0}_{1}_{2}.pdf", sName, sReceiptNo, sMode), pdf)
        ShowWaitDialog(If(sent, "SUCCESS - " & sMode & " have successfully sent to customer.", "FAILED - " & sMode & " email failed to sent to customer."), True, "")
        Return sent
    End Function

    ''' <summary>
    ''' Opens a click-to-chat link with the system's default handler for https links. Nothing is
    ''' sent until the user sends it from WhatsApp, so no result is returned.
    ''' </summary>
    Public Sub SendOutWhatsAppMessage(sReceiptNo As String, sName As String, sCompanyName As String, sNumber As String, sMode As String, dsData As DataSet)
        Dim repo As New AcPOSEReceiptWhatsAppMessageRepo
        ' A shop with no stored WhatsApp template falls back to the built-in one.
        Dim template As AcPOSEReceiptWhatsAppTemplate = If(repo.GetWhatsAppMessage(frmLogin.ConnectionString), repo.GetHardcodedWhatsAppMessage())
        Dim merger = MailBeeMailTextMergerFactory.GetInstance.CreateTextMergerByDictionary(MergeData(sReceiptNo, sCompanyName, sName))
        ' Keeps digits only, so "+60 12-345 6789" becomes "60123456789". A number with no digits
        ' throws before any link is opened.
        Dim phone As String = New String(sNumber.Where(Function(c) Char.IsDigit(c)).ToArray())
        If phone = "" Then Throw New ArgumentException("No phone number to send to.")
        ' The merged text is escaped, so spaces, "&" and "?" in the message do not break the
        ' link's query.
        Process.Start("https://wa.me/" & phone & "?text=" & Uri.EscapeDataString(merger.MergeTextWithDictionary(template.WhatsAppMessageBodyText)))
    End Sub

    ''' <summary>
    ''' The same three placeholder values are used by both e-mail and WhatsApp.
    ''' </summary>
    Private Shared Function MergeData(sReceiptNo As String, sCompanyName As String, sName As String) As Dictionary(Of String, String)
        Return New Dictionary(Of String, String) From {{"ReceiptNo", sReceiptNo}, {"CompanyName", sCompanyName}, {"CustomerName", sName}}
    End Function
End Class
