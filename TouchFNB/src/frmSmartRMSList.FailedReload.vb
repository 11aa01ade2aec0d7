' Recovers from a failed Touch 'n Go card reload by branching on TouchNGoReloadResponse. For
' "TA301" it builds a blacklist string from the card-reader library flags and sends it to the
' reader. For "T401" it acts on the card's blacklist code: it uploads the card to the blacklist
' service, retries the reload, or cancels. Every path that ends the attempt closes the wait
' dialog, re-enables the form, shows a message and clears TouchNGoReloadResponse. The retry path
' instead sets the response to "TA301".
Imports SmartIMSConnectionLib
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports MailBee
Imports MailBee.SmtpMail
Imports MailBee.Mime
Imports DevExpress.XtraEditors.Mask
Imports System.Drawing.Printing
Imports SarawakPayAPI.DataContractsJson
Imports SmartAccLibrary

Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

#Region "UDF"

#Region "vr2.0.0"

#Region "TNG Process Fail Reload"

    'vr1.0.0
    Private Async Sub ProcessFailReload()

        Dim sm As New SmartRMSManager
        Dim tn As New TouchNGoManager
        Dim TNGBlackListString As String

        ' After a three-second pause and TerminalTick, the blacklist string is built from the
        ' TNGLIB flags, effective dates and TrxDatetime.
        If TouchNGoReloadResponse = "TA301" Then

            Await Task.Delay(3000)
            TerminalTick()

            TNGBlackListString = tn.BuildBlacklistString(TNGLIB.ResponseCode, TNGLIB.cardNumberInCBLFlag, TNGLIB.refillMachineCodeInSBLKFlag, TNGLIB.issuringMachineCodeinSBLKFlag, TNGLIB.IssuringIdNotInValidSPFlag, TNGLIB.refillMachineCodeEffectiveDate, TNGLIB.issuringMachineCodeEffectiveDate, TrxDatetime)

            ' An empty string means building failed. A non-empty string is logged as "T400" and
            ' then submitted to the card reader.
            If TNGBlackListString <> "" Then
                Call Global.TouchFNB.InsertTouchNGoTerminalLog("T400", FReferenceDocumentNo, TNGBlackListString, "TNG_CARD_RELOAD")

                Call SubmitCardReaderRequest(TNGBlackListString)
            Else
                Call Global.TouchFNB.CloseWaitDialog(Nothing)
                Enabled = True
                Call Global.TouchFNB.ShowWaitDialog("Card Reader String Building Failed, Please Contact Administrator.", True, "")
                TouchNGoReloadResponse = ""
            End If
        ElseIf TouchNGoReloadResponse = "T401" Then

            Await Task.Delay(3000)
            NetworkTick()

            ' Codes "01" to "03" upload the card as "TA600". The purse balance is converted from
            ' cents, so "1250" becomes "12.50" through the "F" format.
            If TouchNGoResponse.BlacklistCode = "01" Or TouchNGoResponse.BlacklistCode = "02" Or TouchNGoResponse.BlacklistCode = "03" Then

                Dim InsertBlackList As String = sm.DoUploadTNGBlackList("TA600", FReferenceDocumentNo, TouchNGoResponse.CardNumber, TouchNGoResponse.AccountCode, (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F"),
                                                                           Amount.Text, TouchNGoResponse.IssuerID, TouchNGoResponse.POSIssuingMachineCode, TNGLIB.cardTransNumber, TouchNGoResponse.LastRefillMachineCode, TouchNGoResponse.MachineNo, TouchNGoResponse.BlacklistCode, "21", Date.Now)
                ' An empty upload reply counts as failure, and the user is asked to try again
                ' without resetting the transaction.
                If InsertBlackList <> "" Then

                    StopTick()

                    Call Global.TouchFNB.InsertTouchNGoTerminalLog("TA601", FReferenceDocumentNo, InsertBlackList, "TNG_CARD_RELOAD")

                    Dim ReloadJSON As Object = JsonConvert.DeserializeObject(InsertBlackList)

                    ' Upload records are inserted either way. The merchant transaction is marked
                    ' "Success" only when the reply has messageCode "TA601" and respCode "00".
                    ' Otherwise it is marked "Pending Upload" and the submit status is left
                    ' unchanged.
                    If ReloadJSON("messageCode") = "TA601" And ReloadJSON("respCode") = "00" Then

                        InsertTNGUploadRecords("TA600")

                        OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = " + "'" + "Success" + "'" + " where Documentno = " + stQuotedStr(FDocumentNo))
                        OpenSql("Update AcRazerRMSUploadTNGTrxRecords set SubmitStatus = " + "'" + "Success" + "'" + " where RefereceID = " + stQuotedStr(FReferenceDocumentNo))

                    Else

                        InsertTNGUploadRecords("TA600")

                        OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = " + "'" + "Pending Upload" + "'" + " where Documentno = " + stQuotedStr(FDocumentNo))

                    End If

                    Call Global.TouchFNB.CloseWaitDialog(Nothing)

                    Enabled = True
                    Call Global.TouchFNB.ShowWaitDialog("Card Blacklisted, Transaction Abort!", True, "")
                    TouchNGoReloadResponse = ""
                    ' Only the blacklisted path resets the RMS transaction, after the user has
                    ' been told the card is blacklisted.
                    ResetRMSTransaction(0)
                Else
                    Call Global.TouchFNB.CloseWaitDialog(Nothing)
                    Enabled = True
                    Call Global.TouchFNB.ShowWaitDialog("Failed to Blacklist Card, Please try again.", True, "")
                    TouchNGoReloadResponse = ""
                    Exit Sub
                End If

            ElseIf TouchNGoResponse.BlacklistCode = "FF" Or TouchNGoResponse.BlacklistCode = "04" Or TouchNGoResponse.BlacklistCode = "05" Then

                ' Codes "FF", "04" and "05" retry the reload after three seconds with the response
                ' set back to "TA301". IsSubmitTA600 is raised for "04" and "05" but not for "FF".
                Await Task.Delay(3000)

                TouchNGoReloadResponse = "TA301"

                If TouchNGoResponse.BlacklistCode <> "FF" Then IsSubmitTA600 = True

                ProcessTNGReload()

            Else

                ' Any other blacklist code is treated as an invalid card and cancels the
                ' transaction.
                Call Global.TouchFNB.CloseWaitDialog(Nothing)
                Enabled = True
                Call Global.TouchFNB.ShowWaitDialog("Invalid card, Transaction cancelled.", True, "")
                TouchNGoReloadResponse = ""
                Exit Sub

            End If
        End If

    End Sub

#End Region 'vr1.0.0

#End Region 'vr2.0.0

#End Region 'UDF

End Class
