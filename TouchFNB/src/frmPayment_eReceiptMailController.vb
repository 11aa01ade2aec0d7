' Decides whether an InCard loyalty member has opted in to e-receipts and, if so, emails them the
' receipt. CheckInCardMemberOptInEReceipt resolves a card number, looks the member up through
' GetInCardMemberInfoByMemberSearch and returns the member record through its ByRef argument.
' GenerateEmailToInCardMember passes that record's name and email to SendMail. SendMail loads the
' mail settings and message template using frmLogin.ConnectionString, builds the receipt PDF and a
' merge dictionary, sends on a background Task and blocks until the Task returns.
Imports Newtonsoft.Json

Public Class frmPayment_eReceiptMailController

    ''' <summary>
    ''' Check customer is eligible to receive eReceipt
    ''' </summary>
    Public Function CheckInCardMemberOptInEReceipt(IncardNo As String, ByRef OUT_inCardMemberInfo As SmartIncardManager.INCardMemberList) As Boolean
        Try
            Dim currentInCardNo As String = IncardNo

            ' A blank argument means the card number is taken from the record currently selected
            ' in frmMain.BSAccsm; any failure here is caught below and gives False.
            If String.IsNullOrWhiteSpace(IncardNo) Then
                Dim R As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                currentInCardNo = R("InCardNo").ToString
            End If

            If String.IsNullOrWhiteSpace(currentInCardNo) Then
                Return False
            End If

            Dim getCustomerData As New frmPayment_eReceiptMailController
            Dim inCardMemberInfo As SmartIncardManager.INCardMemberList = getCustomerData.GetInCardMemberInfoByMemberSearch(currentInCardNo)

            If inCardMemberInfo Is Nothing Then
                Return False
            End If

            ' The member is handed back even when they have not opted in, so callers get the
            ' record whatever the result; on early returns the caller's variable is left
            ' untouched.
            OUT_inCardMemberInfo = inCardMemberInfo
            ' Only an EReceipt value of exactly 1 counts as opted in.
            Return (inCardMemberInfo.EReceipt = 1)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub GenerateEmailToInCardMember(inCardMemberInfo As SmartIncardManager.INCardMemberList, documentNo As String, CompanyName As String)
        Dim eReceiptMailObject As New frmPayment_eReceiptMailController
        Dim inCard As SmartIncardManager.INCardMemberList = inCardMemberInfo

        ' The outcome is reported only through ShowWaitDialog.
        Dim isSendSuccess As Boolean = eReceiptMailObject.SendMail(documentNo, CompanyName, inCard.CardCustomerName, inCard.Email)

        If isSendSuccess Then
            ShowWaitDialog("SUCCESS - EReceipt have successfully sent to customer.", True, "")
        Else
            ShowWaitDialog("FAILED - EReceipt email failed to sent to customer.", True, "")
        End If
    End Sub

    Public Function SendMail(documentNo As String, CompanyName As String, CustomerName As String, customerEmail As String) As Boolean
        Dim currentConnStr As String = frmLogin.ConnectionString

        Dim MailBeeEmailSettingDBRepoClass As MailBeeEmailSettingDBRepo = New MailBeeEmailSettingDBRepo()
        Dim EmailSettings As MailBeeEmailSetting = MailBeeEmailSettingDBRepoClass.GetMailBeeSetting(currentConnStr)

        ' Without mail settings the method gives up quietly, with no error logged.
        If EmailSettings Is Nothing Then
            Return False
        End If

        Dim getMailMessageDBRepo As New AcPOSEReceiptEmailMessageRepo
        Dim getMessageClass As AcPOSEReceiptEmailMessage = getMailMessageDBRepo.GetMailMessage(currentConnStr)
        Dim receiptRecipient As New EmailRecipient(customerEmail, CustomerName)

        Dim mailBeeContainer As MailBeeEmailContainer = MailBeeEmailContainer.GetInstance()
        Dim AttachmentInstance As MailBeeEmailAttachment = mailBeeContainer.GetMailBeeEmailAttachmentInstance
        ' The PDF is rendered for documentNo through the shared container; null or empty bytes
        ' make the send go out without an attachment.
        Dim pdfByteData As Byte() = AttachmentInstance.GetEReceiptPOSReport(documentNo)

        ' Keys are merge field names that the merger replaces in the template text with these
        ' values.
        Dim mergeData As Dictionary(Of String, String) = New Dictionary(Of String, String) From {
            {"ReceiptNo", documentNo},
            {"CompanyName", CompanyName},
            {"CustomerName", CustomerName}
        }

        Dim mailMerger As MailBeeMailTextMerger = InitializedMailMerger(mergeData)
        Dim mailBeeManager As New MailBeeEmailManager(EmailSettings, mailMerger)
        Dim sendSuccess As Boolean = False
        ' For example, CustomerName "ABC" and documentNo "R100" give "ABC_R100_e-Receipt.pdf".
        Dim attchmentName As String = String.Format("{0}_{1}_{2}{3}", CustomerName, documentNo, "e-Receipt", ".pdf")
        ' The Task is created unstarted and then started explicitly; the following Wait blocks the
        ' calling thread until the send finishes.
        Dim sendAsync As Task(Of Boolean) = New Task(Of Boolean)(Function()
                                                                     Return IsSentMailSuccessWithOrWithoutAttachment(mailBeeManager, getMessageClass, receiptRecipient, attchmentName, pdfByteData)
                                                                 End Function)
        sendAsync.Start()
        Try
            ' An exception thrown inside the Task reaches this point wrapped in an
            ' AggregateException, so ex.ToString includes the inner error in the logged detail.
            sendAsync.Wait()
            sendSuccess = sendAsync.Result
        Catch ex As Exception
            'System.Threading.AggregateException: One or more errors occurred ---> See detail inner exception errors for more info. 
            CatchError(98000, "Failed to sent EReceipt Email.", "InCard EReceipt Mailing error. Unable to sent receipt to customer. See detail for more info." & vbCrLf & vbCrLf & ex.ToString)

            Return False
        End Try

        Return sendSuccess

    End Function

    ''' <summary>
    ''' Send EReceipt Email, with or without attachment
    ''' </summary>
    ''' <param name="attachmentName">If No Attachment, Pass as String.Empty</param>
    ''' <param name="byteAttachment">If No Attachment, Pass as null</param>
    Private Function IsSentMailSuccessWithOrWithoutAttachment(manager As MailBeeEmailManager, POSEReceiptMessage As AcPOSEReceiptEmailMessage, EmailRecipient As EmailRecipient,
                                                              attachmentName As String, byteAttachment As Byte()) As Boolean
        Dim sendSuccess As Boolean = False

        ' Both null and zero-length arrays count as no attachment; attachmentName is then ignored.
        If byteAttachment Is Nothing OrElse byteAttachment.Length < 1 Then
            sendSuccess = manager.SendEReceiptMail(POSEReceiptMessage, EmailRecipient)
        Else
            sendSuccess = manager.Send_EReceiptMail_WithByteAttachment(POSEReceiptMessage, EmailRecipient, attachmentName, byteAttachment)
        End If

        Return sendSuccess
    End Function

    ''' <summary>
    ''' Runs the subject, HTML body and plain-text body through the same merger and returns the
    ''' merged message.
    ''' </summary>
    Private Function DoMailMergeWithMailMerger(posEReceiptMessage As AcPOSEReceiptEmailMessage, mailMerger As MailBeeMailTextMerger) As AcPOSEReceiptEmailMessage
        ' MergeTextWithDictionary "dictionary" is initialized with MergeKey and ReplaceValue.
        ' E.g. <-%CompanyName%->               replace with the company name
        ' ----<-Key->-------           -----------<- ReplaceValue ->------------

        Dim EReceipt As AcPOSEReceiptEmailMessage = posEReceiptMessage

        EReceipt.EmailSubject = mailMerger.MergeTextWithDictionary(posEReceiptMessage.EmailSubject)
        EReceipt.EmailMessageBodyHTML = mailMerger.MergeTextWithDictionary(posEReceiptMessage.EmailMessageBodyHTML)
        EReceipt.EmailMessageBodyPlainText = mailMerger.MergeTextWithDictionary(posEReceiptMessage.EmailMessageBodyPlainText)

        Return EReceipt
    End Function

    Private Function GetByteAttachmentFromMailBeeContainer() As Byte()
        Dim mailBeeContainer As MailBeeEmailContainer = MailBeeEmailContainer.GetInstance()
        Dim AttachmentInstance As MailBeeEmailAttachment = mailBeeContainer.GetMailBeeEmailAttachmentInstance

        ' Reads the byte data held by the attachment instance of the container singleton.
        Return AttachmentInstance.AttachmentByte
    End Function

    Private Function GetFileExtensionFromMailBeeContainer() As String
        Dim mailBeeContainer As MailBeeEmailContainer = MailBeeEmailContainer.GetInstance()
        Dim AttachmentInstance As MailBeeEmailAttachment = mailBeeContainer.GetMailBeeEmailAttachmentInstance

        Return AttachmentInstance.AttachmentFileExtension
    End Function

    Private Function InitializedMailMerger(mergerDictionary As Dictionary(Of String, String)) As MailBeeMailTextMerger
        ' The merger is built by a singleton factory from the given dictionary.
        Dim mailFactory As MailBeeMailTextMergerFactory = MailBeeMailTextMergerFactory.GetInstance
        Return mailFactory.CreateTextMergerByDictionary(mergerDictionary)
    End Function

    ''' <summary>
    ''' Get InCard member information
    ''' </summary>
    Public Function GetInCardMemberInfoByMemberSearch(currentInCardNo As String) As SmartIncardManager.INCardMemberList
        'Login InCard Loyalty
        Dim incard As New SmartIncardManager
        ' Each lookup logs in again and replaces frmMain.dtStampTerminalInfo, which other code on
        ' frmMain may read.
        frmMain.dtStampTerminalInfo.Clear()
        frmMain.dtStampTerminalInfo = incard.DoLogin(frmMain.NewSmartInCard)

        ' Searches by card number only; the other criteria are passed as empty strings, 0 and
        ' Date.MinValue.
        Dim strInCard As String = incard.MemberSearch(currentInCardNo, "", "", 0, Date.MinValue)
        Dim objInCard As SmartIncardManager.INCardMember = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(strInCard)
        Dim IncardMember As SmartIncardManager.INCardMemberList = Nothing
        ' A member is taken only when the search status is "COMPLETE" and TotalCard is above zero,
        ' and then it is the first card member; with And, TotalCard is converted even when the
        ' status differs, so a non-numeric value throws to the caller.
        If objInCard.Status = "COMPLETE" And CDec(objInCard.TotalCard) > 0 Then IncardMember = objInCard.CardMember(0)

        Return IncardMember
    End Function

End Class
