' Checks a buyer's TIN against the LHDN portal when the Validate button is clicked. The click
' handler takes the ID number from the text box that matches the selected ID type and stops with a
' message if the TIN or the ID number is empty. Otherwise it awaits the submit function, which
' asks for confirmation, logs in through EInvoiceManager and calls ValidateTaxpayerTin. That
' call's HTTP status sets the TIN box border colour and the form's isTINVerified flag. The flag is
' cleared on every click and set True only after a success response.
Imports DevExpress.XtraEditors.Repository
Imports SmartEInvoiceRestClient.SmartEInvoiceRestClient
Partial Public Class frmEInvoiceBuyerInfoFill
    Inherits System.Windows.Forms.Form

    Private Async Sub btnValidate_Click(sender As Object, e As EventArgs) Handles btnValidate.Click
        Try
            ' The border goes back to black so that a green or red result from an earlier attempt
            ' is not left showing while a new attempt runs.
            txtBuyerTIN.Properties.Appearance.BorderColor = Color.Black

            Dim id_number As String = ""

            Dim id_type As String = ""
            ' The flag is cleared before any check, so every early exit, error or declined
            ' confirmation leaves the TIN unverified.
            isTINVerified = False
            ' Only NRIC, ARMY, PASSPORT and BRN are mapped. Any other selection leaves id_number
            ' empty, and the check below stops it. If nothing is selected, ToString on Nothing
            ' throws and the Catch block handles it.
            If cbIDType.SelectedItem.ToString = "NRIC" Then
                id_number = txtBuyerNRIC.Text
                id_type = "NRIC"
            ElseIf cbIDType.SelectedItem.ToString = "ARMY" Then
                id_number = txtBuyerArmy.Text
                id_type = "ARMY"
            ElseIf cbIDType.SelectedItem.ToString = "PASSPORT" Then
                id_number = txtBuyerPassport.Text
                id_type = "PASSPORT"
            ElseIf cbIDType.SelectedItem.ToString = "BRN" Then
                id_number = txtBuyerBRN.Text
                id_type = "BRN"
            End If

            ' The TIN is checked first, so when both fields are empty only the TIN prompt appears.
            If txtBuyerTIN.Text = "" Then
                ShowWaitDialog("Please Fill in BuyerTIN for validation!", True, "")
                Exit Sub
            End If

            If id_number = "" Then
                ShowWaitDialog("Please Fill in ID Number for validation!", True, "")
                Exit Sub
            End If

            ShowWaitDialog("Validating TIN Number", False, "")
            ' The submit function shows its own dialogs and result messages, so nothing here reads
            ' a return value.
            Await dotaxpayertinvalidation_submitforvalidation(txtBuyerTIN.Text, id_type, id_number)

        Catch ex As Exception
            CloseWaitDialog(frmDialog)

            CatchError(40001, "Taxpayer TIN Validation",
                       $"Failed to perform taxpayer TIN validation.{vbCrLf}{vbCrLf}" & "message: " & ex.Message, "")
        Finally

            ' The Finally block runs on every path out of the handler, including the two early
            ' Exit Sub lines and after the awaited submit finishes.
            CloseWaitDialog(frmDialog)

        End Try

    End Sub

    Private Async Function dotaxpayertinvalidation_submitforvalidation(paramtin As String, paramidtype As String, paramidvalue As String) As Task

        Dim toinvalidate_tin = paramtin
        Dim toinvalidate_registyype = paramidtype
        Dim toinvalidate_registrationnumber = paramidvalue

        ' All work depends on a Yes answer. Any other answer returns without a login or a request,
        ' and isTINVerified stays False.
        If ShowConfirmDialog($"Are you sure you want to perform taxpayer TIN validation now?{vbCrLf}{vbCrLf}" _
                             & $"Taxpayer TIN: {toinvalidate_tin}{vbCrLf}" _
                             & $"Registration Type: {toinvalidate_registyype}{vbCrLf}" _
                             & $"Registration Number: {toinvalidate_registrationnumber}",
                             False) = Windows.Forms.DialogResult.Yes Then

            ' A new manager is built on each call. InitData runs before DoLogin, and the readiness
            ' and login flags are read only after DoLogin.
            Dim myEInvoiceUtils As New EInvoiceManager
            myEInvoiceUtils.InitData()

            Try
                Await myEInvoiceUtils.DoLogin
            Catch ex As Exception
                CatchError(40001, "Taxpayer TIN Validation",
                           "Failed to login to LHDN portal. Please ensure credential is correct or try again later." + vbCrLf +
                           "Store ID: " & myEInvoiceUtils.AcEInvoiceStoreID & vbCrLf & vbCrLf &
                           "Message: " & ex.Message, "")
                ' If login throws, the error is reported with the store ID and the function ends
                ' before the readiness check.
                Exit Function
            End Try

            If myEInvoiceUtils.IsReadyToUse Then

                If myEInvoiceUtils.IsLoginSuccess Then

                    ' Only one request is sent, so at most one counter reaches 1. If the request
                    ' throws, both stay 0 and no valid or invalid message is shown.
                    Dim successCount As Integer = 0
                    Dim errorCount As Integer = 0

                    ShowWaitDialog("Performing taxpayer TIN validation...", False, "")

                    Dim strUserId = SmartIMSConnectionLib.SmartConnectionLib.Instance.SmartUserInfo.UserID
                    Dim strMyInvoisResponseBody = String.Empty

                    Try

                        Dim myAPIClientResponse = Await myEInvoiceUtils.myAPIClient.ValidateTaxpayerTin(toinvalidate_tin,
                                                                                                        toinvalidate_registyype,
                                                                                                        toinvalidate_registrationnumber)

                        ' Any 2xx status counts as valid. A 400 adds the response's ErrorResponse
                        ' text and a 404 uses fixed text. Any other failing status leaves the body
                        ' text empty but still counts as an error.
                        If myAPIClientResponse.IsSuccessStatusCode Then

                            strMyInvoisResponseBody = "valid taxpayer tin"

                            successCount += 1

                        Else

                            If myAPIClientResponse.StatusCode = System.Net.HttpStatusCode.BadRequest Then
                                strMyInvoisResponseBody = $"Error: badargument - the tin or input parameters are invalid.{myAPIClientResponse.ErrorResponse}"
                            ElseIf myAPIClientResponse.StatusCode = System.Net.HttpStatusCode.NotFound Then
                                strMyInvoisResponseBody = $"Error: notfound - The TIN and id combination cannot be found or is considered invalid."
                            End If

                            errorCount += 1

                        End If
                    Catch ex As Exception
                        CloseWaitDialog(frmDialog)

                        CatchError(40001, "Taxpayer TIN Validation",
                           $"Failed to perform taxpayer TIN validation.{vbCrLf}{vbCrLf}" & "message: " & ex.Message, "")
                    End Try

                    ' The progress dialog is closed before the result message is shown.
                    CloseWaitDialog(frmDialog)

                    If successCount > 0 Then
                        ShowWaitDialog($"Taxpayer TIN validation: Valid{vbCrLf}{vbCrLf}" _
                                       & $"Taxpayer TIN: {toinvalidate_tin}{vbCrLf}" _
                                       & $"Registration Type: {toinvalidate_registyype}{vbCrLf}" _
                                       & $"Registration Number: {toinvalidate_registrationnumber}", True, "")
                        ' A green border and a True flag are set together, and only on this
                        ' success path.
                        txtBuyerTIN.Properties.Appearance.BorderColor = Color.Green
                        Me.isTINVerified = True
                    End If

                    If errorCount > 0 Then
                        ShowWaitDialog($"Taxpayer TIN validation: Invalid{vbCrLf}{vbCrLf}" _
                                       & $"Taxpayer TIN: {toinvalidate_tin}{vbCrLf}" _
                                       & $"Registration Type: {toinvalidate_registyype}{vbCrLf}" _
                                       & $"Registration Number: {toinvalidate_registrationnumber}", True, "")
                        ' On an invalid result the border turns red. The flag stays False from the
                        ' reset in the click handler.
                        txtBuyerTIN.Properties.Appearance.BorderColor = Color.Red
                    End If

                Else
                    ' Error details are added only when the login response and its errorresponse
                    ' both exist. Otherwise the reported message carries just the store ID.
                    Dim str As New System.Text.StringBuilder

                    If myEInvoiceUtils.myLoginResponse IsNot Nothing Then

                        If myEInvoiceUtils.myLoginResponse.errorresponse IsNot Nothing Then

                            str.AppendLine("Login Failed.")
                            str.AppendLine(String.Format("error code: {0}", myEInvoiceUtils.myLoginResponse.errorresponse.error))
                            str.AppendLine(String.Format("error message: {0}", myEInvoiceUtils.myLoginResponse.errorresponse.error_description))

                        End If

                    End If

                    CatchError(40001, "Login to LHDN",
                               "failed to login to lhdn portal. please ensure credential is correct or try again later." + vbCrLf +
                               "store id: " & myEInvoiceUtils.AcEInvoiceStoreID & vbCrLf & vbCrLf &
                               str.ToString, "")

                End If

            Else
                ' This branch covers a manager that is not ready to use. The message lists the
                ' store and project settings to check, and no request is sent.
                Dim str As New System.Text.StringBuilder
                str.AppendLine("your e-invoice configuration not ready for the process.")
                str.AppendLine("please ensure you'd properly configured and activate for e-invoice process.")
                str.AppendLine(String.Empty)
                str.AppendLine("note 1: please ensure you'd configured for active e-invoice store.")
                str.AppendLine("note 2: please ensure you'd configured for active e-invoice project.")

                CatchError(40001, "E-invoice process readiness check",
                   "failed to login to lhdn portal. please ensure credential is correct or try again later." + vbCrLf & vbCrLf &
                   str.ToString, "")

            End If

        End If

    End Function

End Class
