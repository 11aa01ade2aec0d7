' Handles the buyer-details and e-invoice actions of the form for the single document held in
' sDocumentno, which every method here reads as shared state. Buyer details flow from the text
' boxes through BuyerInfoVerifier. It saves them locally with DoEInvoiceUpdateBuyerInfo and then
' pushes the same values to the remote server over SmartIMSSocket, while UpdateRequestData copies
' status and buyer columns from a fetched table into the local Accsm row. Submission runs in a
' fixed order: buyer check, then submission-date adjustment in both databases, then
' DoSubmitDocument. The isTINVerified flag links the TIN box, the preset TIN buttons and the
' verifier, and UpdateStatusandPrompt turns returned status strings into label styling and locks
' editing once a document is accepted or validated.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Export.OpenDocument
Imports SmartIMSConnectionLib

Partial Public Class frmEInvoiceBuyerInfoFill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mirrors a returned status and buyer row into the local database. dtAccsm must hold at least
    ''' one row, since only Rows(0) is read and an empty table makes the first lookup throw. Columns
    ''' are read by name, so a table lacking any of them also throws before anything is written.
    ''' </summary>
    Public Sub UpdateRequestData(dtAccsm As DataTable)

        Dim sAcEInvoiceDocumentFlowID As String = dtAccsm.Rows(0)("AcEInvoiceDocumentFlowID").ToString
        Dim sAcEInvoiceDocumentStatusID As String = dtAccsm.Rows(0)("AcEInvoiceDocumentStatusID").ToString
        Dim sAcEInvoiceDocumentOverallStatusID As String = dtAccsm.Rows(0)("AcEInvoiceDocumentOverallStatusID").ToString

        Dim sEInvoiceSubmissionUUID As String = dtAccsm.Rows(0)("EInvoiceSubmissionUUID").ToString
        Dim sEInvoiceValidationUUID As String = dtAccsm.Rows(0)("EInvoiceValidationUUID").ToString
        ' An empty validation date (DBNull gives "" through ToString) falls back to Today rather
        ' than failing the Date conversion; a non-empty value is converted implicitly to Date.
        Dim dEInvoiceValidationDateTime As Date = If(dtAccsm.Rows(0)("EInvoiceValidationDateTime").ToString = "", Today, dtAccsm.Rows(0)("EInvoiceValidationDateTime"))
        Dim dEInvoiceValidationDate As Date = If(dtAccsm.Rows(0)("EInvoiceValidationDate").ToString = "", Today, dtAccsm.Rows(0)("EInvoiceValidationDate"))
        Dim sEInvoiceValidationLink As String = dtAccsm.Rows(0)("EInvoiceValidationLink").ToString
        ' Status, UUID, date and link columns are written in one statement keyed on the form's
        ' sDocumentno, not on any document number inside dtAccsm. Strings go through
        ' FuncLib.stQuotedStr and dates through FuncLib.stSqlDateTime before being placed into the
        ' SQL text.
        FuncLib.ExecuteSQLNonQuery(String.Format("Update Accsm 
                                    set AcEInvoiceDocumentFlowID = {0} , 
                                        AcEInvoiceDocumentStatusID = {1}, 
                                        AcEInvoiceDocumentOverallStatusID = {2},
                                        EInvoiceSubmissionUUID = {3}, 
                                        EInvoiceValidationUUID = {4}, 
                                        EInvoiceValidationDateTime = {5}, 
                                        EInvoiceValidationDate = {6},  
                                        EInvoiceValidationLink = {7} 
                                        where Documentno = {8}",
                                        FuncLib.stQuotedStr(sAcEInvoiceDocumentFlowID),
                                        FuncLib.stQuotedStr(sAcEInvoiceDocumentStatusID),
                                        FuncLib.stQuotedStr(sAcEInvoiceDocumentOverallStatusID),
                                        FuncLib.stQuotedStr(sEInvoiceSubmissionUUID),
                                        FuncLib.stQuotedStr(sEInvoiceValidationUUID),
                                        FuncLib.stSqlDateTime(dEInvoiceValidationDateTime),
                                        FuncLib.stSqlDateTime(dEInvoiceValidationDate),
                                        FuncLib.stQuotedStr(sEInvoiceValidationLink),
                                        FuncLib.stQuotedStr(sDocumentno)
                                        ))

        ' Buyer fields are taken as strings exactly as stored, so empty columns stay empty and are
        ' passed on as such.
        Dim sEInvoiceRegName_Buyer As String = dtAccsm.Rows(0)("EInvoiceRegName_Buyer").ToString
        Dim sEInvoiceRegTIN_Buyer As String = dtAccsm.Rows(0)("EInvoiceRegTIN_Buyer").ToString
        Dim sEInvoiceRegNumber_Buyer As String = dtAccsm.Rows(0)("EInvoiceRegNumber_Buyer").ToString
        Dim sEInvoiceBuyerIsMalaysian As String = dtAccsm.Rows(0)("EInvoiceBuyerIsMalaysian").ToString
        Dim sEInvoiceBuyerRegType As String = dtAccsm.Rows(0)("EInvoiceBuyerRegType").ToString
        Dim sEInvoiceBuyerRegNumber_NRIC As String = dtAccsm.Rows(0)("EInvoiceBuyerRegNumber_NRIC").ToString
        Dim sEInvoiceBuyerRegNumber_PASSPORT As String = dtAccsm.Rows(0)("EInvoiceBuyerRegNumber_PASSPORT").ToString
        Dim sEInvoiceBuyerRegNumber_BRN As String = dtAccsm.Rows(0)("EInvoiceBuyerRegNumber_BRN").ToString
        Dim sEInvoiceBuyerRegNumber_ARMY As String = dtAccsm.Rows(0)("EInvoiceBuyerRegNumber_ARMY").ToString
        Dim sEInvoiceRegSSTNumber_Buyer As String = dtAccsm.Rows(0)("EInvoiceRegSSTNumber_Buyer").ToString
        Dim sEInvoiceRegEmail_Buyer As String = dtAccsm.Rows(0)("EInvoiceRegEmail_Buyer").ToString
        Dim sEInvoiceAddressLine0_Buyer As String = dtAccsm.Rows(0)("EInvoiceAddressLine0_Buyer").ToString
        Dim sEInvoiceAddressLine1_Buyer As String = dtAccsm.Rows(0)("EInvoiceAddressLine1_Buyer").ToString
        Dim sEInvoiceAddressLine2_Buyer As String = dtAccsm.Rows(0)("EInvoiceAddressLine2_Buyer").ToString
        Dim sEInvoiceAddressPostalZone_Buyer As String = dtAccsm.Rows(0)("EInvoiceAddressPostalZone_Buyer").ToString
        Dim sEInvoiceAddressCityName_Buyer As String = dtAccsm.Rows(0)("EInvoiceAddressCityName_Buyer").ToString
        Dim sEInvoiceRegContactNumber_Buyer As String = dtAccsm.Rows(0)("EInvoiceRegContactNumber_Buyer").ToString
        Dim sAcEInvoiceAddressStateID_Buyer As String = dtAccsm.Rows(0)("AcEInvoiceAddressStateID_Buyer").ToString
        Dim sAcEInvoiceAddressCountryID_Buyer As String = dtAccsm.Rows(0)("AcEInvoiceAddressCountryID_Buyer").ToString

        ' Runs after the status update. The argument order must match DoEInvoiceUpdateBuyerInfo's
        ' parameter list, which BuyerInfoVerifier also calls, so both call sites change together
        ' if a field is added.
        DoEInvoiceUpdateBuyerInfo(sDocumentno, sEInvoiceRegName_Buyer, sEInvoiceRegTIN_Buyer, sEInvoiceRegNumber_Buyer, sEInvoiceBuyerIsMalaysian, sEInvoiceBuyerRegType, sEInvoiceBuyerRegNumber_NRIC, sEInvoiceBuyerRegNumber_PASSPORT, sEInvoiceBuyerRegNumber_BRN, sEInvoiceBuyerRegNumber_ARMY, sEInvoiceRegSSTNumber_Buyer, sEInvoiceRegEmail_Buyer, sEInvoiceRegContactNumber_Buyer, sEInvoiceAddressLine0_Buyer, sEInvoiceAddressLine1_Buyer, sEInvoiceAddressLine2_Buyer, sEInvoiceAddressPostalZone_Buyer, sEInvoiceAddressCityName_Buyer, sAcEInvoiceAddressStateID_Buyer, sAcEInvoiceAddressCountryID_Buyer)

    End Sub
    ''' <summary>
    ''' Validates the form, then saves buyer details locally and remotely; returns True only when
    ''' both saves complete without an exception. Checks run in order so the first failing rule is
    ''' the one reported, and each early exit shows its message before the saving dialog is opened.
    ''' </summary>
    Public Function BuyerInfoVerifier() As Boolean
        ' Or evaluates all four comparisons; any one blank required box stops here.
        ' Whitespace-only text passes this check.
        If txtBuyerName.Text = "" Or txtBuyerAddress.Text = "" Or txtBuyerCity.Text = "" Or txtBuyerContact.Text = "" Then
            FuncLib.ShowWaitDialog("Please Fill in Fields with asterik(*) before proceed to Save Buyer's Info.", True, "")
            Return False
        End If

        If txtBuyerTIN.Text = "" Then
            FuncLib.ShowWaitDialog("Please Fill in Buyer's TIN or Select a General TIN!", True, "")
            Return False
        End If

        ' The three fixed values written by the preset TIN buttons count as verified without a
        ' lookup. Contains is used, so a longer text that includes one of them also passes, e.g.
        ' "EI00000000010 " with a trailing space.
        If txtBuyerTIN.Text.Contains("EI00000000010") Or txtBuyerTIN.Text.Contains("EI00000000020") Or txtBuyerTIN.Text.Contains("EI00000000040") Then
            isTINVerified = True
        End If
        ' For any other TIN, isTINVerified must already be True for the current text, because
        ' txtBuyerTIN_TextChanged clears it on every edit.
        If isTINVerified = False Then
            FuncLib.ShowWaitDialog("Kindly Verify TIN Number before Proceeding!", True, "")
            Return False
        End If

        FuncLib.ShowWaitDialog("Saving Buyer Info", False, "")

        Dim aSmartErrMsgList As New SmartAccErrMsgList
        Try

            Dim sEInvoiceRegName_Buyer As String = txtBuyerName.Text
            Dim sEInvoiceRegTIN_Buyer As String = txtBuyerTIN.Text
            Dim sEInvoiceRegNumber_Buyer As String = ""
            ' Always sent as "Y" from this form, whatever ID type is chosen.
            Dim sEInvoiceBuyerIsMalaysian As String = "Y"
            Dim sEInvoiceBuyerRegType As String = cbIDType.Text
            ' The combined registration number follows the ID type. For example, "PASSPORT" copies
            ' txtBuyerPassport. Any other type text leaves it empty, while the four per-type
            ' numbers below are still sent individually.
            If sEInvoiceBuyerRegType = "NRIC" Then
                sEInvoiceRegNumber_Buyer = txtBuyerNRIC.Text
            ElseIf sEInvoiceBuyerRegType = "PASSPORT" Then
                sEInvoiceRegNumber_Buyer = txtBuyerPassport.Text
            ElseIf sEInvoiceBuyerRegType = "ARMY" Then
                sEInvoiceRegNumber_Buyer = txtBuyerArmy.Text
            ElseIf sEInvoiceBuyerRegType = "BRN" Then
                sEInvoiceRegNumber_Buyer = txtBuyerBRN.Text
            End If
            Dim sEInvoiceBuyerRegNumber_NRIC As String = txtBuyerNRIC.Text
            Dim sEInvoiceBuyerRegNumber_PASSPORT As String = txtBuyerPassport.Text
            Dim sEInvoiceBuyerRegNumber_BRN As String = txtBuyerBRN.Text
            Dim sEInvoiceBuyerRegNumber_ARMY As String = txtBuyerArmy.Text

            Dim sEInvoiceRegSSTNumber_Buyer As String = txtBuyerSST.Text
            Dim sEInvoiceRegEmail_Buyer As String = txtBuyerEmail.Text

            Dim sEInvoiceAddressLine0_Buyer As String = txtBuyerAddress.Text
            Dim sEInvoiceAddressLine1_Buyer As String = txtBuyerAddress1.Text
            Dim sEInvoiceAddressLine2_Buyer As String = txtBuyerAddress2.Text
            Dim sEInvoiceAddressPostalZone_Buyer As String = txtBuyerPostal.Text
            Dim sEInvoiceAddressCityName_Buyer As String = txtBuyerCity.Text
            Dim sEInvoiceRegContactNumber_Buyer As String = txtBuyerContact.Text
            ' State text is mapped back to its IDs through dtState. If no row matches the combo
            ' text, drStates(0) throws, and the Catch reports it and returns False before anything
            ' has been saved.
            Dim drStates As DataRow() = dtState.Select("AcEInvoiceAddressStateDesc = " & FuncLib.stQuotedStr(cboBuyerState.Text))
            Dim sAcEInvoiceAddressStateID_Buyer As String = drStates(0)("AcEInvoiceAddressStateID").ToString
            Dim sAcEInvoiceAddressCountryID_Buyer As String = drStates(0)("AcEInvoiceAddressCountryID").ToString
            ' Local save happens before the remote one, so a remote failure after this point
            ' leaves the local row already updated.
            DoEInvoiceUpdateBuyerInfo(sDocumentno, sEInvoiceRegName_Buyer, sEInvoiceRegTIN_Buyer, sEInvoiceRegNumber_Buyer, sEInvoiceBuyerIsMalaysian, sEInvoiceBuyerRegType, sEInvoiceBuyerRegNumber_NRIC, sEInvoiceBuyerRegNumber_PASSPORT, sEInvoiceBuyerRegNumber_BRN, sEInvoiceBuyerRegNumber_ARMY, sEInvoiceRegSSTNumber_Buyer, sEInvoiceRegEmail_Buyer, sEInvoiceRegContactNumber_Buyer, sEInvoiceAddressLine0_Buyer, sEInvoiceAddressLine1_Buyer, sEInvoiceAddressLine2_Buyer, sEInvoiceAddressPostalZone_Buyer, sEInvoiceAddressCityName_Buyer, sAcEInvoiceAddressStateID_Buyer, sAcEInvoiceAddressCountryID_Buyer)


            ' The socket is initialised and logged in on every call, and the remote save below is
            ' issued only after this login.
            SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)



            ' Sends the same values as the local save, tagged with the "Cash Sales" document type
            ' used by the other remote calls in this form. Entries placed in aSmartErrMsgList are
            ' not examined here, so only an exception leads to the False path.
            SmartConnectionLib.Instance().DoEInvoiceUpdateBuyerInfo("Cash Sales", sDocumentno, sEInvoiceRegName_Buyer, sEInvoiceRegTIN_Buyer, sEInvoiceRegNumber_Buyer, sEInvoiceBuyerIsMalaysian, sEInvoiceBuyerRegType, sEInvoiceBuyerRegNumber_NRIC, sEInvoiceBuyerRegNumber_PASSPORT, sEInvoiceBuyerRegNumber_BRN, sEInvoiceBuyerRegNumber_ARMY, sEInvoiceRegSSTNumber_Buyer, sEInvoiceRegEmail_Buyer, sEInvoiceRegContactNumber_Buyer, sEInvoiceAddressLine0_Buyer, sEInvoiceAddressLine1_Buyer, sEInvoiceAddressLine2_Buyer, sEInvoiceAddressPostalZone_Buyer, sEInvoiceAddressCityName_Buyer, sAcEInvoiceAddressStateID_Buyer, sAcEInvoiceAddressCountryID_Buyer, aSmartErrMsgList)


            FuncLib.CloseWaitDialog(frmDialog)
            FuncLib.ShowWaitDialog("Buyer Information Save Successfully", True, "")
            Return True

        Catch ex As Exception
            FuncLib.CloseWaitDialog(frmDialog)
            FuncLib.CatchError(30001, "Error Retrieve Status", ex.ToString, "")
            Return False
        End Try
    End Function

#Region "Edit"
    ''' <summary>
    ''' Maps the three status strings to label text, colour style and prompt, and locks the form
    ''' once a document reaches an accepted or validated state. The flow ID picks the branch and the
    ''' other two IDs refine it. Combinations not listed, such as "Submitted" with a status other
    ''' than "Invalid" and an overall status other than "InProgress", leave the label unchanged.
    ''' </summary>
    Public Sub UpdateStatusandPrompt(sAcEInvoiceDocumentFlowID As String, sAcEInvoiceDocumentStatusID As String, sAcEInvoiceDocumentOverallStatusID As String, sLog As String)
        Select Case sAcEInvoiceDocumentFlowID

            Case "Submitted"

                ' Invalid takes priority over the overall status: "Submitted - Invalid -
                ' InProgress" is shown in error style with the prompt flag True.
                If sAcEInvoiceDocumentStatusID = "Invalid" Then

                    lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID & " - " & sAcEInvoiceDocumentStatusID & " - " & sAcEInvoiceDocumentOverallStatusID

                    SetFontTypeByStatus("Error", lblAcceptanceStatus)
                    SetPromptMessage(lblAcceptanceStatus, sLog, True)

                ElseIf sAcEInvoiceDocumentOverallStatusID = "InProgress" Then

                    lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID & " - " & sAcEInvoiceDocumentStatusID & " - " & sAcEInvoiceDocumentOverallStatusID

                    SetFontTypeByStatus("Success", lblAcceptanceStatus)
                    SetPromptMessage(lblAcceptanceStatus, sLog, False)

                End If
            Case "Accepted"
                ' While still in progress the form stays editable; any other overall status for an
                ' accepted document locks editing and enables printing.
                If sAcEInvoiceDocumentOverallStatusID = "InProgress" Then

                    lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID & " - " & sAcEInvoiceDocumentStatusID & " - " & sAcEInvoiceDocumentOverallStatusID

                    SetFontTypeByStatus("Success", lblAcceptanceStatus)
                    SetPromptMessage(lblAcceptanceStatus, sLog, False)

                Else

                    lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID & " - " & sAcEInvoiceDocumentStatusID & " - " & sAcEInvoiceDocumentOverallStatusID

                    SetFontTypeByStatus("Success", lblAcceptanceStatus)
                    SetPromptMessage(lblAcceptanceStatus, sLog, False)

                    DisableEditable()
                    EnablePrintable()

                End If
            Case "Rejected"

                If sAcEInvoiceDocumentStatusID = "Invalid" Then

                    lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID & " - " & sAcEInvoiceDocumentStatusID & " - " & sAcEInvoiceDocumentOverallStatusID

                    SetFontTypeByStatus("Error", lblAcceptanceStatus)
                    SetPromptMessage(lblAcceptanceStatus, sLog, True)

                End If

            Case "Validated - Success"

                If sAcEInvoiceDocumentStatusID = "Valid" Then

                    ' Only "Valid" shows the success text and locks the form; other status IDs
                    ' under this flow change nothing.
                    lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID

                    SetFontTypeByStatus("Success", lblAcceptanceStatus)
                    SetPromptMessage(lblAcceptanceStatus, sLog, False)

                    DisableEditable()
                    EnablePrintable()

                End If

            Case "Validated - Failed"
                lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID

                SetFontTypeByStatus("Error", lblAcceptanceStatus)
                SetPromptMessage(lblAcceptanceStatus, sLog, True)

            ' A successful cancellation is styled and prompted as an error, and the form is not
            ' locked.
            Case "Cancellation - Success"
                lblAcceptanceStatus.Text = sAcEInvoiceDocumentFlowID

                SetFontTypeByStatus("Error", lblAcceptanceStatus)
                SetPromptMessage(lblAcceptanceStatus, sLog, True)

            ' Unknown flow IDs only restyle the label with "Other", keeping whatever text it
            ' already had.
            Case Else

                SetFontTypeByStatus("Other", lblAcceptanceStatus)

        End Select

    End Sub

    ''' <summary>
    ''' Sends the invoice report to the buyer by WhatsApp or email after confirming the document
    ''' exists on the remote server. The report dataset is fetched first. The buyer's channel and
    ''' contact details come from a frmEReceiptInfo dialog, and the dataset is then handed to the
    ''' chosen sender.
    ''' </summary>
    Private Sub btnSendEInvoice_Click(sender As Object, e As EventArgs) Handles btnSendEInvoice.Click

        Dim aSmartErrMsgList As New SmartAccErrMsgList
        SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
        SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

        Dim dataset As New DataSet
        dataset = SmartConnectionLib.Instance().DoEInvoiceGetEInvoiceReportData("Cash Sales", sDocumentno, aSmartErrMsgList)

        ' A dataset with no tables and one whose first table is empty are both treated as not
        ' found, and the method returns before any dialog is shown.
        If dataset.Tables.Count > 0 Then
            If dataset.Tables(0).Rows.Count > 0 Then

            Else
                FuncLib.ShowWaitDialog("Document not found in Galsaro", True, "")
                Return
            End If
        Else
            FuncLib.ShowWaitDialog("Document not found in Galsaro", True, "")
            Return
        End If

        ' Reads the local Accsm row to get the receipt number. The document must exist locally as
        ' well, since Rows(0) on an empty result throws.
        Dim dtAccsm As DataTable = FuncLib.OpenSql("Select * from accsm where documentno = " & FuncLib.stQuotedStr(sDocumentno))
        Dim drAccsm As DataRow = dtAccsm.Rows(0)
        Dim sCardID As String = drAccsm("CardID").ToString.Trim

        Dim myEReceipt As New EReceiptController
        '#######################################
        'Start Query
        Dim myEReceiptCon As New EReceiptController
        Dim sName As String = ""
        Dim sNum As String = ""
        Dim sEmail As String = ""
        Dim sSendType As String = ""
        ' The receipt number, not sDocumentno, identifies the document to the dialog and to the
        ' senders below.
        Dim sReceiptNo As String = drAccsm("ReceiptNo").ToString.Trim
        Dim drData As DataRow

        drData = myEReceiptCon.QueryCashSalesMemberInfo(sReceiptNo)

        FuncLib.ShowWaitDialog("Sending E-Invoice...", False, "")

        ' The dialog is prefilled from the buyer boxes and may be edited. Only a result other than
        ' Cancel copies its values back.
        Dim poEReceiptInfo As New frmEReceiptInfo
        With poEReceiptInfo
            .sDocumentno = sReceiptNo
            .sFormMode = "EReceiptOnly"
            .txtCustomerName.Text = txtBuyerName.Text
            .txtCustomerEmail.Text = txtBuyerEmail.Text
            .txtCustomerNumber.Text = txtBuyerContact.Text
            .ShowDialog()
            ' On Cancel sSendType stays "", so neither send branch runs.
            If poEReceiptInfo.DialogResult = DialogResult.Cancel Then
                FuncLib.CloseWaitDialog(Me)
            Else
                sName = .txtCustomerName.Text
                sNum = .txtCustomerNumber.Text
                sEmail = .txtCustomerEmail.Text
                sSendType = .sSendType
            End If
            .Dispose()
        End With

        ' The inner Try reports a send failure through CatchError, and the outer Finally closes
        ' the wait dialog whether or not the send threw.
        If sSendType = "WHATSAPP" Then 'btnWhatsapp
            FuncLib.ShowWaitDialog("Sending E-Invoice...", False, "")
            Try
                Try
                    myEReceiptCon.SendOutWhatsAppMessage(sReceiptNo, sName, DefaultSetting.sCompanyName, sNum, "EInvoice", dataset)
                Catch ex As Exception
                    FuncLib.CatchError(50023, "Unable to sent E-Invoice", ex.ToString, "")
                End Try
            Finally
                FuncLib.CloseWaitDialog(Me)
            End Try
        ElseIf sSendType = "EMAIL" Then 'btnEmail 
            ' Email goes through myEReceipt while WhatsApp uses myEReceiptCon; both are separate
            ' EReceiptController instances.
            FuncLib.ShowWaitDialog("Sending Invoice...", False, "")
            Try
                Try
                    myEReceipt.GenerateEmailToCustomer(sName, sEmail, sReceiptNo, DefaultSetting.sCompanyName, "EInvoice", dataset)
                Catch ex As Exception
                    FuncLib.CatchError(50023, "Unable to sent E-Invoice", ex.ToString, "")
                End Try
            Finally
                FuncLib.CloseWaitDialog(Me)
            End Try
        Else

        End If

    End Sub


    ''' <summary>
    ''' Writes the soft certificate bytes held by the manager to a file in the application's base
    ''' directory, choosing the taxpayer or intermediary file by ClientLoginOptionEnum. Any existing
    ''' file is deleted first so the write starts fresh. Returns False for other login options or an
    ''' empty file name.
    ''' </summary>
    Private Function DoExtractSoftCertFile(ByVal myEInvoiceApiManager As EInvoiceManager) As Boolean
        '{ Performing Functions 
        Dim bSoftCertExtracted As Boolean = False
        If myEInvoiceApiManager.ClientLoginOptionEnum = EInvoiceManager.ClientLoginOptions.TPS Then

            '{ "Extract taxpayer soft cert file"
            If myEInvoiceApiManager.TaxpayerSoftCertFileName <> String.Empty Then
                Dim sTaxpayerSoftCertFileFullname As String = System.IO.Path.Combine(AppContext.BaseDirectory, myEInvoiceApiManager.TaxpayerSoftCertFileName)

                ' A failed delete is silently ignored here. The Exists check below then still sees
                ' the old file, skips the write, and the method returns False.
                If System.IO.File.Exists(sTaxpayerSoftCertFileFullname) Then
                    Try
                        System.IO.File.Delete(sTaxpayerSoftCertFileFullname)
                    Catch ex As Exception
                    End Try
                End If
                If Not System.IO.File.Exists(sTaxpayerSoftCertFileFullname) Then

                    Try
                        If myEInvoiceApiManager.TaxpayerSoftCertFileAttachment IsNot Nothing Then
                            System.IO.File.WriteAllBytes(sTaxpayerSoftCertFileFullname, myEInvoiceApiManager.TaxpayerSoftCertFileAttachment)
                        End If
                        ' Set whenever the block doesn't throw, including when the attachment is
                        ' Nothing and no file is written.
                        bSoftCertExtracted = True
                    Catch ex As Exception
                    End Try
                End If
            End If
            '} End Extract taxpayer soft cert file


        ElseIf myEInvoiceApiManager.ClientLoginOptionEnum = EInvoiceManager.ClientLoginOptions.IS Then

            '{ Extract intermediary soft cert file
            If myEInvoiceApiManager.IntermediarySoftCertFileName <> String.Empty Then
                Dim sIntermediarySoftCertFileFullname As String = System.IO.Path.Combine(AppContext.BaseDirectory, myEInvoiceApiManager.IntermediarySoftCertFileName)

                If System.IO.File.Exists(sIntermediarySoftCertFileFullname) Then
                    Try
                        System.IO.File.Delete(sIntermediarySoftCertFileFullname)
                    Catch ex As Exception
                        ' Unlike the taxpayer branch, a failed delete of the intermediary file is
                        ' shown to the user; the Exists check then skips the write and False is
                        ' returned.
                        MessageBox.Show(String.Format("Failed to delete existing Intermediary Soft Cert file.{0}{0}Error: {1}", vbCrLf, ex.Message), "Extract Intermediary Soft Cert File", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Try
                End If
                If Not System.IO.File.Exists(sIntermediarySoftCertFileFullname) Then

                    Try
                        If myEInvoiceApiManager.IntermediarySoftCertFileAttachment IsNot Nothing Then
                            System.IO.File.WriteAllBytes(sIntermediarySoftCertFileFullname, myEInvoiceApiManager.IntermediarySoftCertFileAttachment)
                        End If
                        bSoftCertExtracted = True
                    Catch ex As Exception
                    End Try
                End If
            End If
            '} End Extract intermediary soft cert file


        End If
        '} End Performing Functions

        Return bSoftCertExtracted
    End Function
#End Region

    ''' <summary>
    ''' Writing the preset TIN fires txtBuyerTIN_TextChanged, which clears isTINVerified;
    ''' BuyerInfoVerifier sets it back because it recognises this value.
    ''' </summary>
    Private Sub bbtnGeneralTin_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnGeneralTin.ItemClick
        txtBuyerTIN.Text = "EI00000000010"
        ' Preset buttons also pick the ID type by index: 0 here and in bbtnGovTin, 1 in
        ' bbtnForeignTin.
        cbIDType.SelectedIndex = 0

    End Sub

    Private Sub bbtnForeignTin_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnForeignTin.ItemClick
        txtBuyerTIN.Text = "EI00000000020"
        cbIDType.SelectedIndex = 1
    End Sub

    Private Sub bbtnGovTin_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnGovTin.ItemClick
        txtBuyerTIN.Text = "EI00000000040"
        cbIDType.SelectedIndex = 0
    End Sub

    Private Sub btnGeneralTinList_Click(sender As Object, e As EventArgs) Handles btnGeneralTinList.Click
        ' Opens the preset-TIN menu at the cursor's screen position.
        popGeneralTIN.ShowPopup(MousePosition)
    End Sub

    ''' <summary>
    ''' Any change, typed or set by code, invalidates an earlier TIN verification and resets the
    ''' border colour, so an edited TIN must be verified again.
    ''' </summary>
    Private Sub txtBuyerTIN_TextChanged(sender As Object, e As EventArgs) Handles txtBuyerTIN.TextChanged
        isTINVerified = False
        txtBuyerTIN.Properties.Appearance.BorderColor = Color.Black
    End Sub

    ''' <summary>
    ''' Moves the e-invoice date when the manager's calculation proposes a new one, returning False
    ''' only if an exception occurs, which stops submission. DocumentTime from the local Accsm row
    ''' is passed to CalculateEinvoiceSubmissionDate, which fills bIsdateChanged and
    ''' dProposedEInvoiceDocumentDate.
    ''' </summary>
    Function UpdateDocumentSubmissionInfo() As Boolean
        Try
            Dim dt As DataTable = FuncLib.OpenSql("Select * from accsm where DocumentNo  = " & FuncLib.stQuotedStr(sDocumentno))
            ' Implicit conversion to Date; a null DocumentTime or a missing row throws and is
            ' caught below.
            Dim dtAccsmDate As Date = dt.Rows(0)("DocumentTime")

            Dim myEInvoiceApiManager As New EInvoiceManager
            Dim myEInvoiceSubmissionDateInfoprop As New EInvoiceManager.EInvoiceSubmissionDateInfo
            myEInvoiceSubmissionDateInfoprop.dCurrentDocumentDate = dtAccsmDate
            myEInvoiceApiManager.CalculateEinvoiceSubmissionDate(myEInvoiceSubmissionDateInfoprop)

            ' Nothing is written when the date is unchanged, and True is still returned.
            If myEInvoiceSubmissionDateInfoprop.bIsdateChanged Then
                Dim aSmartErrMsgList As New SmartAccErrMsgList
                SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)


                ' The remote Accsm and AcEInvoiceTransactionM rows are updated first, then the
                ' local Accsm. Each gets the date part (.Date) in EinvoiceDate and the full value
                ' in EInvoiceDateTime, so a proposed value with a time of day keeps that time only
                ' in the second column.
                Dim sDwnCmdAccsm As New SmartCommand("Update Accsm set EinvoiceDate= @EinvoiceDate#D , EInvoiceDateTime= @EInvoiceDateTime#T Where DocumentNo=@DocumentNo#s")
                sDwnCmdAccsm.SetParameter("EinvoiceDate", myEInvoiceSubmissionDateInfoprop.dProposedEInvoiceDocumentDate.Date)
                sDwnCmdAccsm.SetParameter("EInvoiceDateTime", myEInvoiceSubmissionDateInfoprop.dProposedEInvoiceDocumentDate)
                sDwnCmdAccsm.SetParameter("DocumentNo", sDocumentno)
                sDwnCmdAccsm.ExecuteNonQueryCommand(aSmartErrMsgList)

                ' This table is keyed by DocumentNumber rather than DocumentNo, using the same
                ' sDocumentno value.
                Dim sDwnCmdAcEInvoiceTransactionM As New SmartCommand("Update AcEInvoiceTransactionM set EinvoiceDate= @EinvoiceDate#D , EInvoiceDateTime= @EInvoiceDateTime#T Where DocumentNumber=@DocumentNumber#s")
                sDwnCmdAcEInvoiceTransactionM.SetParameter("EinvoiceDate", myEInvoiceSubmissionDateInfoprop.dProposedEInvoiceDocumentDate.Date)
                sDwnCmdAcEInvoiceTransactionM.SetParameter("EInvoiceDateTime", myEInvoiceSubmissionDateInfoprop.dProposedEInvoiceDocumentDate)
                sDwnCmdAcEInvoiceTransactionM.SetParameter("DocumentNumber", sDocumentno)
                sDwnCmdAcEInvoiceTransactionM.ExecuteNonQueryCommand(aSmartErrMsgList)


                ' The local update uses SmartPOSCommand, and only here is an extra True argument
                ' passed with the DocumentNo parameter.
                Dim sUpCmdAccsm As New SmartPOSCommand("Update Accsm set EinvoiceDate= @EinvoiceDate#D , EInvoiceDateTime= @EInvoiceDateTime#T Where DocumentNo=@DocumentNo#s")
                sUpCmdAccsm.SetParameter("EinvoiceDate", myEInvoiceSubmissionDateInfoprop.dProposedEInvoiceDocumentDate.Date)
                sUpCmdAccsm.SetParameter("EInvoiceDateTime", myEInvoiceSubmissionDateInfoprop.dProposedEInvoiceDocumentDate)
                sUpCmdAccsm.SetParameter("DocumentNo", sDocumentno, True)
                sUpCmdAccsm.ExecuteNonQueryCommand()

            End If
            Return True
        Catch ex As Exception
            ' Only ex.Message is reported here, unlike the ex.ToString passed to CatchError
            ' elsewhere in this form.
            FuncLib.CatchError(40010, "Error Updating Submission Date", ex.Message, "")
            Return False
        End Try
    End Function


    Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
        GenReportEInvoice("1")
    End Sub


    ''' <summary>
    ''' Each stage gates the next: buyer save, then date adjustment, then the awaited submission. A
    ''' False from either check stops here silently after that method's own message.
    ''' </summary>
    Private Async Sub btnSubmitEInvoice_Click(sender As Object, e As EventArgs) Handles btnSubmitEInvoice.Click

        If BuyerInfoVerifier() Then
            If UpdateDocumentSubmissionInfo() Then
                Await DoSubmitDocument()

            End If

        End If

    End Sub

End Class
