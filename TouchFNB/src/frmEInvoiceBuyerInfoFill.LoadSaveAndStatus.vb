' Lets the user view, fill in and save the e-invoice buyer details for one cash-sales document
' (sDocumentno), and follow its submission status on the Galsaro server. On load the form queries
' Galsaro for the document's report data, then fills its fields and status label from the local
' accsm row. Saving writes the buyer details first to local accsm and then to Galsaro. Status
' retrieval pulls the flow and overall status from Galsaro into accsm and the label. A successful
' validation, and on retrieval also an acceptance, locks the edit groups and shows the report and
' send buttons. Every Galsaro call is preceded by re-initialising the shared socket and logging in
' with DefaultSetting values.
Imports System.Windows.Forms.ComboBox
Imports System.Web
Imports System.Web.HttpUtility
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Math
Imports Newtonsoft.Json.Linq
Imports Atp.ZipFile
Imports SmartIMSConnectionLib

Partial Public Class frmEInvoiceBuyerInfoFill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables all four ID boxes, then enables only the one matching the selected ID type, so at
    ''' most one number box is editable at a time. A type other than NRIC, ARMY, PASSPORT or BRN
    ''' leaves all four disabled. The disabled boxes keep their text, and saving still sends all
    ''' four numbers.
    ''' </summary>
    Private Sub cbIDType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbIDType.SelectedIndexChanged
        txtBuyerNRIC.Enabled = False
        txtBuyerPassport.Enabled = False
        txtBuyerArmy.Enabled = False
        txtBuyerBRN.Enabled = False

        If cbIDType.SelectedItem.ToString = "NRIC" Then
            txtBuyerNRIC.Enabled = True
        ElseIf cbIDType.SelectedItem.ToString = "ARMY" Then
            txtBuyerArmy.Enabled = True
        ElseIf cbIDType.SelectedItem.ToString = "PASSPORT" Then
            txtBuyerPassport.Enabled = True
        ElseIf cbIDType.SelectedItem.ToString = "BRN" Then
            txtBuyerBRN.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs in two phases. First it queries Galsaro for the document's report data; failures there
    ''' are caught and reported. Then, outside the Try, it loads the local accsm row into the
    ''' controls and the status label. The second phase expects accsm to hold a row for sDocumentno
    ''' and dtState to be filled before the form loads.
    ''' </summary>
    Private Sub frmEInvoiceBuyerInfoFill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowWaitDialog("Querying Galsaro for existing record........", False, "")

        Dim EInvoiceStateID() As DataRow
        Dim sDocumentflow As String
        Dim sDocumentStatus As String
        Dim sDocumentoverallstatus As String

        Try
            Dim colmsg As New SmartIMSConnectionLib.SmartAccErrMsgList

            ' The host, port, user, password and database come from DefaultSetting. The same
            ' init-and-login pair precedes every Galsaro call in the save, report, status and
            ' change-status paths.
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim dsValidation As New DataSet

            dsValidation = SmartIMSConnectionLib.SmartConnectionLib.Instance.DoEInvoiceGetEInvoiceReportData("Cash Sales", sDocumentno, colmsg)

            ' A DataSet with no tables is reported as a connection failure. A table with no rows
            ' means Galsaro has no submission record for this document. Only the non-empty case
            ' passes the first table to UpdateRequestData.
            If dsValidation.Tables.Count > 0 Then
                If dsValidation.Tables(0).Rows.Count > 0 Then
                    '----------------- Upate Request/Response Data -------------------
                    UpdateRequestData(dsValidation.Tables(0))
                    '-----------------------------------------------------------------
                Else
                    ShowWaitDialog("Submission Record not found in Galsaro.", True, "")
                End If
            Else
                ShowWaitDialog("Not Able to connect to Galsaro,please try again later.", True, "")
            End If
        Catch ex As Exception
            CatchError(30001, "Fail to Query from Galsaro", ex.ToString, "")
        End Try

        ' Closes the busy dialog opened at the start whether the query succeeded, found nothing or
        ' threw, because the Catch above does not return.
        CloseWaitDialog(frmDialog)

        ' Enables the number box for the ID type selected before the local row is read. The
        ' assignment to cbIDType.SelectedItem further down can change the selection again, and
        ' when the index changes, the SelectedIndexChanged handler re-applies the same one-box
        ' rule.
        If cbIDType.SelectedItem.ToString = "NRIC" Then
            txtBuyerNRIC.Enabled = True
        ElseIf cbIDType.SelectedItem.ToString = "ARMY" Then
            txtBuyerArmy.Enabled = True
        ElseIf cbIDType.SelectedItem.ToString = "PASSPORT" Then
            txtBuyerPassport.Enabled = True
        ElseIf cbIDType.SelectedItem.ToString = "BRN" Then
            txtBuyerBRN.Enabled = True
        End If

        ' Fills the state drop-down with every description in dtState, in table order. The save
        ' handler later maps the chosen description back to its ID and country through the same
        ' table.
        For Each row As DataRow In dtState.Rows
            cboBuyerState.Properties.Items.Add(row.Item("AcEInvoiceAddressStateDesc").ToString)
        Next

        txtDocumentno.Text = sDocumentno

        Dim dt As DataTable = OpenSql("Select * from accsm where Documentno = " & stQuotedStr(sDocumentno))

        ' Each buyer field is copied from its matching accsm column. ToString turns DBNull into an
        ' empty string, so unset columns show as blank boxes.
        txtBuyerName.Text = dt.Rows(0)("EInvoiceRegName_Buyer").ToString
        txtBuyerTIN.Text = dt.Rows(0)("EInvoiceRegTIN_Buyer").ToString
        cbIDType.SelectedItem = (dt.Rows(0)("EInvoiceBuyerRegType").ToString)
        txtBuyerNRIC.Text = dt.Rows(0)("EInvoiceBuyerRegNumber_NRIC").ToString
        txtBuyerPassport.Text = dt.Rows(0)("EInvoiceBuyerRegNumber_PASSPORT").ToString
        txtBuyerArmy.Text = dt.Rows(0)("EInvoiceBuyerRegNumber_ARMY").ToString
        txtBuyerBRN.Text = dt.Rows(0)("EInvoiceBuyerRegNumber_BRN").ToString
        txtBuyerSST.Text = dt.Rows(0)("EInvoiceRegSSTNumber_Buyer").ToString
        txtBuyerEmail.Text = dt.Rows(0)("EInvoiceRegEmail_Buyer").ToString
        txtBuyerAddress.Text = dt.Rows(0)("EInvoiceAddressLine0_Buyer").ToString
        txtBuyerAddress1.Text = dt.Rows(0)("EInvoiceAddressLine1_Buyer").ToString
        txtBuyerAddress2.Text = dt.Rows(0)("EInvoiceAddressLine2_Buyer").ToString
        txtBuyerPostal.Text = dt.Rows(0)("EInvoiceAddressPostalZone_Buyer").ToString
        txtBuyerCity.Text = dt.Rows(0)("EInvoiceAddressCityName_Buyer").ToString
        txtBuyerContact.Text = dt.Rows(0)("EInvoiceRegContactNumber_Buyer").ToString

        ' The stored state is an ID, so it is looked up in dtState to show its description. An ID
        ' with no matching row leaves the state text blank.
        EInvoiceStateID = dtState.Select("AcEInvoiceAddressStateID = " & stQuotedStr(dt.Rows(0)("AcEInvoiceAddressStateID_Buyer").ToString))
        cboBuyerState.SelectedText = If(EInvoiceStateID.Length > 0, EInvoiceStateID(0).Item("AcEInvoiceAddressStateDesc").ToString, "")

        ' The label first shows the raw flow value, which stays unchanged for any flow not handled
        ' below.
        lblAcceptanceStatus.Text = dt.Rows(0)("AcEInvoiceDocumentFlowID").ToString
        lblInvoiceCreatedDate.Text = dt.Rows(0)("EInvoiceValidationDateTime").ToString

        sDocumentflow = dt.Rows(0)("AcEInvoiceDocumentFlowID").ToString
        sDocumentStatus = dt.Rows(0)("AcEInvoiceDocumentStatusID").ToString
        sDocumentoverallstatus = dt.Rows(0)("AcEInvoiceDocumentOverallStatusID").ToString

        ' Only a successful validation locks the edit groups and shows the report and send buttons
        ' on load; the other handled flows only restyle the label. For example, flow Accepted with
        ' overall status InProgress matches no branch, so the label keeps the text Accepted from
        ' above in its default style.
        If sDocumentflow = "Validated - Success" Then
            lblAcceptanceStatus.Text = "Validated - Success"
            SetFontTypeByStatus("Success", lblAcceptanceStatus)
            DisableEditable()
            EnablePrintable()

        ElseIf sDocumentflow = "Accepted" And sDocumentoverallstatus <> "InProgress" Then
            lblAcceptanceStatus.Text = "Accepted"
            SetFontTypeByStatus("Success", lblAcceptanceStatus)

        ElseIf sDocumentflow = "Ready to Submit" Then
            lblAcceptanceStatus.Text = sDocumentflow
            SetFontTypeByStatus("Other", lblAcceptanceStatus)

        ElseIf sDocumentflow = "Open" Then
            lblAcceptanceStatus.Text = sDocumentflow
            SetFontTypeByStatus("Other", lblAcceptanceStatus)

        End If
    End Sub

    ''' <summary>
    ''' Locks the form once a document is final. It hides the submit button and disables the
    ''' address, ID and info groups so buyer details can no longer be edited. Both the load and the
    ''' status-retrieval paths pair it with EnablePrintable.
    ''' </summary>
    Public Sub DisableEditable()
        btnSubmitEInvoice.Visible = False
        grpAddress.Enabled = False
        grpID.Enabled = False
        grpInfo.Enabled = False

    End Sub

    ''' <summary>
    ''' Shows the report and send buttons. btnSave opens the generated e-invoice report; it does not
    ''' save buyer data.
    ''' </summary>
    Public Sub EnablePrintable()
        btnSave.Visible = True
        btnSendEInvoice.Visible = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposing the form closes it and releases its controls; nothing is saved on close.
        Me.Dispose()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("E-Invoice", False)
    End Sub

    Private Sub btnSaveNGenerate_Click(sender As Object, e As EventArgs) Handles btnSaveNGenerate.Click
        ' Name, TIN, first address line, city and contact are required; state, postal code, email
        ' and SST are not checked here. Or evaluates every test, and any one empty field stops the
        ' save with a message.
        If txtBuyerName.Text = "" Or txtBuyerTIN.Text = "" Or txtBuyerAddress.Text = "" Or txtBuyerCity.Text = "" Or txtBuyerContact.Text = "" Then
            ShowWaitDialog("Please Fill in Fields with asterik(*) before proceed to Save Buye's Info.", True, "")
        Else
            ShowWaitDialog("Saving Buyer Info", False, "")
            Dim colmsg As New SmartIMSConnectionLib.SmartAccErrMsgList
            Try

                Dim buyerName As String
                Dim buyerTIN As String
                Dim buyerRegType As String
                Dim buyerRegNumber As String
                Dim buyerIsMalaysian As String
                Dim buyerNRICNumber As String
                Dim buyerPassportNumber As String
                Dim buyerBRNNumber As String
                Dim buyerArmyNumber As String
                Dim buyerSST As String
                Dim buyerEmail As String
                Dim buyerAddress As String
                Dim buyerAddress1 As String
                Dim buyerAddress2 As String
                Dim buyerPostal As String
                Dim buyerCity As String
                Dim buyerContact As String
                Dim AcEInvoiceAddressStateID As String
                Dim AcEInvoiceAddressCountryID As String

                Dim EInvoiceStateID() As DataRow

                buyerName = txtBuyerName.Text
                buyerTIN = txtBuyerTIN.Text
                buyerRegNumber = ""
                ' Always sent as Y, whatever ID type is chosen.
                buyerIsMalaysian = "Y"
                buyerRegType = cbIDType.Text
                ' The general registration number is taken from whichever box matches
                ' cbIDType.Text; for example, with type PASSPORT it is txtBuyerPassport's text.
                ' Any other type leaves it empty. All four type-specific numbers are still sent as
                ' entered.
                If buyerRegType = "NRIC" Then
                    buyerRegNumber = txtBuyerNRIC.Text
                ElseIf buyerRegType = "PASSPORT" Then
                    buyerRegNumber = txtBuyerPassport.Text
                ElseIf buyerRegType = "ARMY" Then
                    buyerRegNumber = txtBuyerArmy.Text
                ElseIf buyerRegType = "BRN" Then
                    buyerRegNumber = txtBuyerBRN.Text
                End If
                buyerNRICNumber = txtBuyerNRIC.Text
                buyerPassportNumber = txtBuyerPassport.Text
                buyerBRNNumber = txtBuyerBRN.Text
                buyerArmyNumber = txtBuyerArmy.Text
                buyerSST = txtBuyerSST.Text
                buyerEmail = txtBuyerEmail.Text
                buyerAddress = txtBuyerAddress.Text
                buyerAddress1 = txtBuyerAddress1.Text
                buyerAddress2 = txtBuyerAddress2.Text
                buyerPostal = txtBuyerPostal.Text
                buyerCity = txtBuyerCity.Text
                buyerContact = txtBuyerContact.Text
                ' Maps the chosen state description back to its ID and country through dtState. If
                ' nothing matches, for example when no state is chosen, indexing element 0 throws
                ' and the Catch reports it through CatchError before either update runs.
                EInvoiceStateID = dtState.Select("AcEInvoiceAddressStateDesc = " & stQuotedStr(cboBuyerState.Text))
                AcEInvoiceAddressStateID = EInvoiceStateID(0).Item("AcEInvoiceAddressStateID").ToString
                AcEInvoiceAddressCountryID = EInvoiceStateID(0).Item("AcEInvoiceAddressCountryID").ToString

                'Update Buyer Details to local database
                DoEInvoiceUpdateBuyerInfo(sDocumentno, buyerName, buyerTIN, buyerRegNumber, buyerIsMalaysian, buyerRegType, buyerNRICNumber,
                                      buyerPassportNumber, buyerBRNNumber, buyerArmyNumber, buyerSST, buyerEmail,
                                      buyerContact, buyerAddress, buyerAddress1, buyerAddress2, buyerPostal, buyerCity, AcEInvoiceAddressStateID, AcEInvoiceAddressCountryID)

                ' The local accsm row has already been updated by this point. If the login or the
                ' Galsaro update below throws, the local copy stays changed while Galsaro keeps
                ' its old values. colmsg is not inspected before the success message.
                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                'Update Buyer Details to Galsaro
                SmartIMSConnectionLib.SmartConnectionLib.Instance.DoEInvoiceUpdateBuyerInfo("Cash Sales", sDocumentno, buyerName, buyerTIN, buyerRegNumber,
                                                                                            buyerIsMalaysian, buyerRegType, buyerNRICNumber,
                                                                                    buyerPassportNumber, buyerBRNNumber, buyerArmyNumber, buyerSST, buyerEmail,
                                                                                    buyerContact, buyerAddress, buyerAddress1, buyerAddress2, buyerPostal, buyerCity, AcEInvoiceAddressStateID, AcEInvoiceAddressCountryID, colmsg)


                ShowWaitDialog("Buyer Information Save Successfully", True, "")

            Catch ex As Exception
                CatchError(30001, "Error Retrieve Status", ex.ToString, "")
            End Try

            ' Runs after both a completed save and a caught error, closing the busy dialog opened
            ' at the start of the save.
            CloseWaitDialog(frmDialog)
        End If


    End Sub

    ''' <summary>
    ''' Writes the buyer details into the accsm row whose Documentno equals CurDocumentno. Each
    ''' value is bound to its named placeholder through SetParameter instead of being spliced into
    ''' the SQL text. Arguments are positional, and the contact number comes before the address
    ''' lines, matching the order the save handler uses. A document number with no accsm row updates
    ''' nothing.
    ''' </summary>
    Public Sub DoEInvoiceUpdateBuyerInfo(ByVal CurDocumentno As String,
                                          ByVal EInvoiceRegName_Buyer As String,
                                          ByVal EInvoiceRegTIN_Buyer As String,
                                          ByVal EInvoiceRegNumber_Buyer As String,
                                          ByVal EInvoiceBuyerIsMalaysian As String,
                                          ByVal EInvoiceBuyerRegType As String,
                                          ByVal EInvoiceBuyerRegNumber_NRIC As String,
                                          ByVal EInvoiceBuyerRegNumber_PASSPORT As String,
                                          ByVal EInvoiceBuyerRegNumber_BRN As String,
                                          ByVal EInvoiceBuyerRegNumber_ARMY As String,
                                          ByVal EInvoiceRegSSTNumber_Buyer As String,
                                          ByVal EInvoiceRegEmail_Buyer As String,
                                          ByVal EInvoiceRegContactNumber_Buyer As String,
                                          ByVal EInvoiceAddressLine0_Buyer As String,
                                          ByVal EInvoiceAddressLine1_Buyer As String,
                                          ByVal EInvoiceAddressLine2_Buyer As String,
                                          ByVal EInvoiceAddressPostalZone_Buyer As String,
                                          ByVal EInvoiceAddressCityName_Buyer As String,
                                          ByVal AcEInvoiceAddressStateID_Buyer As String,
                                          ByVal AcEInvoiceAddressCountryID_Buyer As String)
        Dim SQL As String = String.Empty

        ' The last SET item reuses the @EInvoiceBuyerRegType placeholder, so the shipping
        ' recipient's registration type is always written equal to the buyer's. That is why 20
        ' columns are set while only 19 value parameters plus Documentno are bound.
        Dim command As New SmartPOSCommand("Update Accsm  
                                        Set 
                                            EInvoiceRegName_Buyer=@EInvoiceRegName_Buyer#s, 
                                            EInvoiceRegTIN_Buyer=@EInvoiceRegTIN_Buyer#s,
                                            EInvoiceRegNumber_Buyer=@EInvoiceRegNumber_Buyer#s, 
                                            EInvoiceBuyerIsMalaysian=@EInvoiceBuyerIsMalaysian#s, 
                                            EInvoiceBuyerRegType=@EInvoiceBuyerRegType#s, 
                                            EInvoiceBuyerRegNumber_NRIC=@EInvoiceBuyerRegNumber_NRIC#s, 
                                            EInvoiceBuyerRegNumber_PASSPORT=@EInvoiceBuyerRegNumber_PASSPORT#s, 
                                            EInvoiceBuyerRegNumber_BRN=@EInvoiceBuyerRegNumber_BRN#s, 
                                            EInvoiceBuyerRegNumber_ARMY=@EInvoiceBuyerRegNumber_ARMY#s, 
                                            EInvoiceRegSSTNumber_Buyer=@EInvoiceRegSSTNumber_Buyer#s, 
                                            EInvoiceRegEmail_Buyer=@EInvoiceRegEmail_Buyer#s, 
                                            EInvoiceAddressLine0_Buyer=@EInvoiceAddressLine0_Buyer#s, 
                                            EInvoiceAddressLine1_Buyer=@EInvoiceAddressLine1_Buyer#s, 
                                            EInvoiceAddressLine2_Buyer=@EInvoiceAddressLine2_Buyer#s, 
                                            EInvoiceAddressPostalZone_Buyer=@EInvoiceAddressPostalZone_Buyer#s, 
                                            EInvoiceAddressCityName_Buyer=@EInvoiceAddressCityName_Buyer#s, 
                                            AcEInvoiceAddressStateID_Buyer=@AcEInvoiceAddressStateID_Buyer#s, 
                                            AcEInvoiceAddressCountryID_Buyer=@AcEInvoiceAddressCountryID_Buyer#s, 
                                            EInvoiceRegContactNumber_Buyer=@EInvoiceRegContactNumber_Buyer#s,
                                            EInvoiceShippingRecipientRegType=@EInvoiceBuyerRegType#s
                                        Where Documentno=@Documentno#s")

        command.SetParameter("EInvoiceRegName_Buyer", EInvoiceRegName_Buyer, True)
        command.SetParameter("EInvoiceRegTIN_Buyer", EInvoiceRegTIN_Buyer, True)
        command.SetParameter("EInvoiceRegNumber_Buyer", EInvoiceRegNumber_Buyer, True)
        command.SetParameter("EInvoiceBuyerIsMalaysian", EInvoiceBuyerIsMalaysian, True)
        command.SetParameter("EInvoiceBuyerRegType", EInvoiceBuyerRegType, True)
        command.SetParameter("EInvoiceBuyerRegNumber_NRIC", EInvoiceBuyerRegNumber_NRIC, True)
        command.SetParameter("EInvoiceBuyerRegNumber_PASSPORT", EInvoiceBuyerRegNumber_PASSPORT, True)
        command.SetParameter("EInvoiceBuyerRegNumber_BRN", EInvoiceBuyerRegNumber_BRN, True)
        command.SetParameter("EInvoiceBuyerRegNumber_ARMY", EInvoiceBuyerRegNumber_ARMY, True)
        command.SetParameter("EInvoiceRegSSTNumber_Buyer", EInvoiceRegSSTNumber_Buyer, True)
        command.SetParameter("EInvoiceRegEmail_Buyer", EInvoiceRegEmail_Buyer, True)
        command.SetParameter("EInvoiceAddressLine0_Buyer", EInvoiceAddressLine0_Buyer, True)
        command.SetParameter("EInvoiceAddressLine1_Buyer", EInvoiceAddressLine1_Buyer, True)
        command.SetParameter("EInvoiceAddressLine2_Buyer", EInvoiceAddressLine2_Buyer, True)
        command.SetParameter("EInvoiceAddressPostalZone_Buyer", EInvoiceAddressPostalZone_Buyer, True)
        command.SetParameter("EInvoiceAddressCityName_Buyer", EInvoiceAddressCityName_Buyer, True)
        command.SetParameter("AcEInvoiceAddressStateID_Buyer", AcEInvoiceAddressStateID_Buyer, True)
        command.SetParameter("AcEInvoiceAddressCountryID_Buyer", AcEInvoiceAddressCountryID_Buyer, True)
        command.SetParameter("EInvoiceRegContactNumber_Buyer", EInvoiceRegContactNumber_Buyer, True)
        command.SetParameter("Documentno", CurDocumentno, True)
        command.ExecuteNonQueryCommand(SQL)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' PrintType 0 opens the rendered report in the viewer.
        GenReportEInvoice("0")

    End Sub

    ''' <summary>
    ''' Fetches the document's report data from Galsaro and renders it through EInvoiceFormat.mrt in
    ''' the Report folder under the application's startup path. PrintType picks the output: 0 shows
    ''' the viewer, 1 opens the designer and 2 prints. The string is compared with integer cases, so
    ''' "2" matches Case 2, and any other number does nothing after rendering.
    ''' </summary>
    Public Sub GenReportEInvoice(ByVal PrintType As String)
        Try
            Dim colmsg As New SmartIMSConnectionLib.SmartAccErrMsgList

            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim dsValidation As New DataSet

            dsValidation = SmartIMSConnectionLib.SmartConnectionLib.Instance.DoEInvoiceGetEInvoiceReportData("Cash Sales", sDocumentno, colmsg)

            If dsValidation.Tables.Count > 0 Then
                If dsValidation.Tables(0).Rows.Count > 0 Then
                    '----------------- Upate Request/Response Data -------------------
                    UpdateRequestData(dsValidation.Tables(0))
                    '-----------------------------------------------------------------

                    rptCashSales.Dictionary.DataStore.Clear()
                    ' The data store is cleared before the template is loaded, so data registered
                    ' by an earlier call on the same report object is dropped. RegData precedes
                    ' Render so that the render uses this dataset.
                    rptCashSales.Load(Application.StartupPath + "\Report\EInvoiceFormat.mrt")
                    rptCashSales.RegData(dsValidation)
                    rptCashSales.Render(False)

                    Select Case PrintType
                        Case 0
                            rptCashSales.Show()
                        Case 1
                            rptCashSales.Design()
                        Case 2
                            rptCashSales.Print(False, 1)
                    End Select
                Else
                    ShowWaitDialog("Submission Record not found in Galsaro.", True, "")
                End If
            Else
                ShowWaitDialog("Not Able to connect to Galsaro,please try again later.", True, "")
            End If
        Catch ex As Exception
            CatchError(30001, "Error Generating Report", ex.ToString, "")
        End Try
    End Sub

    Private Sub btnRetrieveStatus_Click(sender As Object, e As EventArgs) Handles btnRetrieveStatus.Click
        ' Applies the same five required fields as saving before asking Galsaro for status, and
        ' shows the same save wording when one is missing.
        If txtBuyerName.Text = "" Or txtBuyerTIN.Text = "" Or txtBuyerAddress.Text = "" Or txtBuyerCity.Text = "" Or txtBuyerContact.Text = "" Then
            ShowWaitDialog("Please Fill in Fields with asterik(*) before proceed to Save Buye's Info.", True, "")
        Else
            DoRetrieveStatus()
        End If
    End Sub

    ''' <summary>
    ''' Asks Galsaro for the document's current flow, status, overall status and validation link,
    ''' read back from the four strings passed into the call. On success it stores all four in the
    ''' local accsm row before updating the label. The strings are reset to empty first, so any
    ''' value the call leaves unset is stored as empty.
    ''' </summary>
    Public Sub DoRetrieveStatus()
        ShowWaitDialog("Retrieving Status", False, "")
        Try
            Dim sDocumentflow As String
            Dim sDocumentStatus As String
            Dim sDocumentoverallstatus As String
            Dim sDocumentLink As String
            Dim colmsg As New SmartIMSConnectionLib.SmartAccErrMsgList
            Dim IsSuccess As Boolean = False

            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            Dim dsValidation As New DataSet

            dsValidation = SmartIMSConnectionLib.SmartConnectionLib.Instance.DoEInvoiceGetEInvoiceReportData("Cash Sales", sDocumentno, colmsg)

            If dsValidation.Tables.Count > 0 Then
                If dsValidation.Tables(0).Rows.Count > 0 Then
                    sDocumentflow = String.Empty
                    sDocumentStatus = String.Empty
                    sDocumentoverallstatus = String.Empty
                    sDocumentLink = String.Empty
                    IsSuccess = SmartIMSConnectionLib.SmartConnectionLib.Instance.DoEInvoiceGetDocumentStatus("Cash Sales", sDocumentno, sDocumentflow, sDocumentStatus, sDocumentoverallstatus, sDocumentLink, colmsg)

                    If IsSuccess = True Then
                        ' Only a successful status call reaches this write. On failure accsm keeps
                        ' its previous status values and the label shows Error instead.
                        ExecuteSQLNonQuery($"Update Accsm 
                                    set AcEInvoiceDocumentFlowID = {stQuotedStr(sDocumentflow)} , 
                                        AcEInvoiceDocumentStatusID = {stQuotedStr(sDocumentStatus)}, 
                                        AcEInvoiceDocumentOverallStatusID = {stQuotedStr(sDocumentoverallstatus)},                                     
                                        EInvoiceValidationLink = {stQuotedStr(sDocumentLink)}                                     
                                        where Documentno = {stQuotedStr(sDocumentno)}")

                        'Update Status Word
                        If sDocumentflow = "Validated - Success" Or sDocumentflow = "Accepted" And sDocumentoverallstatus <> "InProgress" Then
                            ' VB gives And higher precedence than Or, so the test above reads:
                            ' flow is Validated - Success, or flow is Accepted with an overall
                            ' status other than InProgress. For example, Accepted with InProgress
                            ' goes to the Else branch and shows InProgress in the neutral style.
                            ' Unlike the load path, the label here shows the overall status rather
                            ' than the flow.
                            lblAcceptanceStatus.Text = sDocumentoverallstatus
                            SetFontTypeByStatus("Success", lblAcceptanceStatus)

                            ' Clicking the label then shows colmsg's text, replacing any earlier
                            ' click message.
                            SetPromptMessage(lblAcceptanceStatus, colmsg.Text)

                            DisableEditable()
                            EnablePrintable()
                        Else
                            lblAcceptanceStatus.Text = sDocumentoverallstatus.ToString
                            SetFontTypeByStatus("Other", lblAcceptanceStatus)
                        End If
                    Else
                        ' A failed status call marks the label as Error and makes it clickable to
                        ' show the messages gathered in colmsg.
                        lblAcceptanceStatus.Text = "Error"
                        SetFontTypeByStatus("Error", lblAcceptanceStatus)
                        SetPromptMessage(lblAcceptanceStatus, colmsg.Text)
                    End If
                Else
                    ShowWaitDialog("Submission Record not found in Galsaro.", True, "")
                End If
            Else
                ShowWaitDialog("Not Able to connect to Galsaro,please try again later.", True, "")
            End If
        Catch ex As Exception
            CatchError(30001, "Error Retrieve Status", ex.ToString, "")
        End Try
        CloseWaitDialog(frmDialog)
    End Sub

    ''' <summary>
    ''' Applies the same required-field check and Galsaro record lookup, then lets the user pick a
    ''' status in frmEInvoiceStatusSelect. On OK it sends that status to Galsaro as the document
    ''' flow. Nothing local or on the label changes here; DoRetrieveStatus must run to bring the new
    ''' flow back.
    ''' </summary>
    Private Sub btnChangeStatus_Click(sender As Object, e As EventArgs) Handles btnChangeStatus.Click
        If txtBuyerName.Text = "" Or txtBuyerTIN.Text = "" Or txtBuyerAddress.Text = "" Or txtBuyerCity.Text = "" Or txtBuyerContact.Text = "" Then
            ShowWaitDialog("Please Fill in Fields with asterik(*) before proceed.", True, "")
        Else
            ShowWaitDialog("Processing Status update...", False, "")
            Try
                Dim colmsg As New SmartIMSConnectionLib.SmartAccErrMsgList

                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                Dim dsValidation As New DataSet

                dsValidation = SmartIMSConnectionLib.SmartConnectionLib.Instance.DoEInvoiceGetEInvoiceReportData("Cash Sales", sDocumentno, colmsg)

                If dsValidation.Tables.Count > 0 Then
                    If dsValidation.Tables(0).Rows.Count > 0 Then

                        Dim ChangeStatus As New frmEInvoiceStatusSelect
                        With ChangeStatus
                            .ShowDialog()
                            If .DialogResult = System.Windows.Forms.DialogResult.OK Then
                                SmartIMSConnectionLib.SmartConnectionLib.Instance.DoEInvoiceTestSetDocumentFlow("Cash Sales", sDocumentno, .cboStatus.Text, colmsg)
                            End If
                            ' The dialog is disposed whichever button closed it, after cboStatus
                            ' has been read.
                            .Dispose()
                        End With
                    Else
                        ShowWaitDialog("Submission Record not found in Galsaro,status update failed.", True, "")
                    End If
                Else
                    ShowWaitDialog("Not Able to connect to Galsaro,please try again later.", True, "")
                End If
            Catch ex As Exception
                CatchError(30001, "Error Retrieve Status", ex.ToString, "")
            End Try
            CloseWaitDialog(frmDialog)
        End If
    End Sub

    '------------------------ Click  to prompt Message --------------------------
    Private mPromptLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' These two fields hold the label and handler currently wired for click-to-prompt, so
    ''' SetPromptMessage can detach the previous handler before attaching a new one.
    ''' </summary>
    Private mPromptHandler As EventHandler

    ''' <summary>
    ''' Makes a label show sStringtoPrompt in a dialog when clicked. The previous handler is removed
    ''' first, so after repeated calls, such as one per status retrieval, only the latest label and
    ''' message respond to clicks rather than several stacked handlers. The lambda captures the
    ''' string and error flag as they were at the time of the call.
    ''' </summary>
    Public Sub SetPromptMessage(ByRef cLabel As DevExpress.XtraEditors.LabelControl, sStringtoPrompt As String, Optional bIsError As Boolean = False)
        If mPromptLabel IsNot Nothing AndAlso mPromptHandler IsNot Nothing Then
            RemoveHandler mPromptLabel.Click, mPromptHandler
        End If
        mPromptHandler = Sub(sender As Object, e As EventArgs)
                             ShowWaitDialog(sStringtoPrompt, bIsError)
                         End Sub
        mPromptLabel = cLabel
        AddHandler cLabel.Click, mPromptHandler
    End Sub

End Class
