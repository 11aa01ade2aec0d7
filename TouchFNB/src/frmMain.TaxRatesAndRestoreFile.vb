' Part of the main POS form that covers the sales tax cut-over, the timed logout, menu button
' fonts and recovery of unfinished payments. ResetTaxRateByEffectiveDate rewrites an older bill's
' date and each line's tax code and rate, then refreshes the header through SSTMalaysia. Two
' timers drive the time-based paths: TimerGST calls CheckSST01Sept to warn and then force a
' counter close or logout on the cut-over day, and TimerLogout sends the user back to frmLogin
' once the business date falls behind today. CheckRestoreFile reloads a saved FNBDataSet XML from
' the RestoreFile folder into the form's data and reopens frmPayment, and renames that folder
' aside when it cannot be restored.
Imports Newtonsoft.Json
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports TouchFNB.LalamoveApi
Imports SmartIMSConnectionLib
Imports DevExpress.XtraBars
Imports MailBee.Pop3Mail
Imports eInvoice
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Moves a bill dated before the tax cut-over onto the current business date and re-prices its
    ''' detail lines with the current sales tax code and rate. Nothing happens unless at least one
    ''' of the two SST flags is "Y". The inner test also needs a Malaysian license, a document date
    ''' before the literal and a business cut-off date on or after it. AccsmRow is the header and
    ''' dtDetail holds its lines, and both are changed in place.
    ''' </summary>
    Public Sub ResetTaxRateByEffectiveDate(AccsmRow As DataRow, dtDetail As DataTable)

        If SSTMalaysia.Instance.SSTSLTEnable = "Y" Or SSTMalaysia.Instance.SSTSVTEnable = "Y" Then

            If frmLogin.LicenseCountry.ToUpper = "MALAYSIA" And
            AccsmRow("DocumentDate") < CDate("1-9-2018") And sBusinessCutOffDate >= CDate("1-9-2018") Then

                '20210210 Get the latest SST from DB.
                SSTMalaysia.ReInstance()

                ' The notice is shown before any field changes, so the user sees it even if the
                ' later lookups fail.
                ShowWaitDialog("Previous bill detected. System will reset Document Date, SST Code and Rate.")
                ' The document date becomes the business cut-off date, so a second call on the
                ' same row fails the date test and leaves the bill alone.
                AccsmRow("DocumentDate") = sBusinessCutOffDate
                ' Both header flags are copied from the freshly reloaded instance, not from the
                ' values that passed the outer test.
                AccsmRow("IsEnableSVT") = SSTMalaysia.Instance.SSTSVTEnable
                AccsmRow("IsEnableSLT") = SSTMalaysia.Instance.SSTSLTEnable
                Try
                    ' Only lines with a non-null, non-empty barcode are re-priced; any other line
                    ' keeps its old code and rate.
                    For Each rowDetail As DataRow In dtDetail.Select("IsNull(BarCode,'') <> ''")
                        Dim dtGst As DataTable
                        With rowDetail
                            If .Item("BarCode") = "" Then Continue For
                            ' With manual activation on, every line gets the same code and rate
                            ' from SSTMalaysia; otherwise each line uses its stock item's
                            ' AcTaxIDSupplySST from AcStkall.
                            If SSTMalaysia.Instance.SSTManualActivationEnable = "Y" Then
                                .Item("AcGSTTaxCode") = SSTMalaysia.Instance.SSTSalesTaxCode
                                .Item("fGstRate") = SSTMalaysia.Instance.SSTSalesTaxRate
                                ' CalDetail runs only after the new code and rate are written, and
                                ' UpdateGSTAcCSD runs after it. The lookup branch below keeps the
                                ' same order.
                                CalDetail()
                                SSTMalaysia.UpdateGSTAcCSD(rowDetail)
                            Else
                                '20210120
                                dtGst = OpenSql("Select AcTaxIDSupplySST from AcStkall Where barcode = " & stQuotedStr(CStr(.Item("Barcode"))))
                                ' If the barcode has no AcStkall row, the line is left unchanged.
                                If dtGst.Rows.Count > 0 Then
                                    ' The rate comes from the effective-dated entry that covers
                                    ' today and falls back to the base GstTax of the code. If the
                                    ' code has no AcGSTTax row, the line keeps its old tax code
                                    ' and rate and the loop goes on with the remaining lines.
                                    Dim dtRate As DataTable = OpenSql("Select IsNull(z.TaxPercent,c.GstTax) as GstTax From AcGSTTax c left outer join AcTaxEffectiveAs z on z.AcTaxID = " & stQuotedStr(dtGst.Rows(0).Item("AcTaxIDSupplySST").ToString) & " and  z.EffectiveFrom<= " & stSqlDateTime(Now.Date) & " and z.EffectiveTo >= " & stSqlDateTime(Now.Date) & " where c.AcGSTTaxCode = " & stQuotedStr(dtGst.Rows(0).Item("AcTaxIDSupplySST").ToString))
                                    If dtRate.Rows.Count > 0 Then
                                        ' Example: with a base GstTax of 6 and an effective entry
                                        ' for today with TaxPercent 8, the line gets the supply
                                        ' code and a rate of 8; with no entry covering today it
                                        ' gets 6.
                                        .Item("AcGSTTaxCode") = dtGst.Rows(0).Item("AcTaxIDSupplySST")
                                        .Item("fGstRate") = CDec(dtRate.Rows(0).Item("GSTTax"))
                                        CalDetail()
                                        SSTMalaysia.UpdateGSTAcCSD(rowDetail)
                                    End If
                                End If
                            End If
                        End With
                    Next

                Catch ex As Exception
                    ' An exception on one line, such as a failed query or a rate that cannot
                    ' convert to Decimal, ends the loop. Lines after it keep their old values, and
                    ' the error is reported rather than thrown.
                    CatchError(74000, "Error lookup and recalculate new SST rate.", ex.Message)
                End Try
                ' Header totals are refreshed from the detail lines after the loop. This runs even
                ' when the catch cut the loop short.
                SSTMalaysia.UpdateGSTAcCSM(AccsmRow, dtDetail)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Called from TimerGST on each tick. On the earlier date literal it warns in two late-evening
    ''' windows. On the cut-over date, with the counter open, it forces either a counter close or a
    ''' logout.
    ''' </summary>
    Private Sub CheckSST01Sept()

        If Date.Now.Date = CDate("31-8-2018") And sBusinessCutOffDate.ToShortDateString < CDate("1-9-2018") Then
            ' The first window runs from 23:30 to 23:44. Setting GSTFirstAlert to True makes this
            ' warning appear once, and only while the counter status is "O".
            If Now.Hour = 23 And Now.Minute >= 30 And Now.Minute < 45 And GSTFirstAlert = False Then
                If sCounterStatus = "O" Then
                    GSTFirstAlert = True
                    ShowWaitDialog("System will auto force close counter on 12am to reflect new SST rate.")
                End If
            End If
            ' The second window runs from 23:45 to 23:59 and has its own flag, so the user gets at
            ' most two warnings.
            If Now.Hour = 23 And Now.Minute >= 45 And Now.Minute <= 59 And GSTSecondAlert = False Then
                If sCounterStatus = "O" Then
                    GSTSecondAlert = True
                    ShowWaitDialog("System will auto force close counter on 12am to reflect new SST rate.")
                End If
            End If
        End If

        ' The two cut-over branches differ only in LicenseRockeyNumber: any value other than 2
        ' closes the counter here, and 2 takes the logout branch below.
        If Date.Now.Date = CDate("1-9-2018") And sBusinessCutOffDate.ToShortDateString < CDate("1-9-2018") And sCounterStatus = "O" And frmLogin.LicenseCountry.ToUpper = "MALAYSIA" And
                SmartLicenseInfo.Instance.LicenseRockeyNumber <> 2 Then
            ' The timer is stopped first, so later ticks cannot start this close again while the
            ' dialog and the close-counter form are open.
            TimerGST.Enabled = False
            GSTLastAlert = True
            ShowWaitDialog("System will auto force close counter to reflect new SST rate.")

            ' An open lock screen is disposed before the close-counter form is shown.
            If frmUserLock.Created Then frmUserLock.Dispose()

            'Send the unsaved transaction to arjsldet.
            UndoNewSales()
            ' The time label is set after the form is shown, and then its Yes handler is called
            ' directly, so the close runs without a user click.
            frmCloseCounter.Show()
            frmCloseCounter.lblDateTime.Text = Date.Now.ToString
            frmCloseCounter.btnYes_Click(Nothing, Nothing)

        End If

        If Date.Now.Date = CDate("1-9-2018") And sBusinessCutOffDate.ToShortDateString < CDate("1-9-2018") And sCounterStatus = "O" And frmLogin.LicenseCountry.ToUpper = "MALAYSIA" And
            SmartLicenseInfo.Instance.LicenseRockeyNumber = 2 Then
            ' This is the same stop as above, but here the user is sent to login and the counter
            ' is not closed by the code.
            TimerGST.Enabled = False
            GSTLastAlert = True
            ShowWaitDialog("Time now is " & Now.TimeOfDay.ToString & " System will force to logout." & vbLf & "Please make sure Counter Reopen to reflect new SST Rate.")

            If frmUserLock.Created Then frmUserLock.Dispose()

            frmLogin.Show()
            Dispose()

        End If

    End Sub

    ''' <summary>
    ''' SysSetting is queried only while today is on or before the cut-over literal; after that date
    ''' each tick does nothing. CheckSST01Sept runs only when some row has either SST flag set to
    ''' "Y".
    ''' </summary>
    Private Sub TimerGST_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerGST.Tick

        If Today.Date <= CDate("1-9-2018") Then
            Dim dt As DataTable = OpenSql("Select IsEnableSVT from SysSetting where IsEnableSVT = 'Y' or IsEnableSLT = 'Y'")
            If dt.Rows.Count > 0 Then
                CheckSST01Sept()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The designer fonts stay untouched when iMenuFontSize is 8. Any other size rebuilds bold
    ''' fonts for 24 item, 9 category, 24 modifier and 9 modifier-group buttons.
    ''' </summary>
    Private Sub SetButtonFont()

        If iMenuFontSize <> 8 Then
            Dim buttonFont As Font
            ' The family name is read from btnItem1 once, before btnItem1 itself is replaced, so
            ' every button ends up in that family. Example: a size of 10 gives each button a
            ' 10-point bold font.
            buttonFont = btnItem1.Font

            btnItem1.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem2.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem3.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem4.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem5.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem6.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem7.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem8.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem9.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem10.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem11.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem12.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem13.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem14.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem15.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem16.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem17.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem18.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem19.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem20.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem21.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem22.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem23.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnItem24.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)

            btnCat1.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat2.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat3.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat4.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat5.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat6.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat7.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat8.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnCat9.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)

            btnMod1.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod2.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod3.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod4.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod5.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod6.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod7.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod8.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod9.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod10.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod11.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod12.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod13.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod14.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod15.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod16.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod17.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod18.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod19.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod20.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod21.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod22.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod23.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnMod24.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)

            btnModGrp1.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp2.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp3.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp4.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp5.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp6.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp7.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp8.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)
            btnModGrp9.Font = New Font(buttonFont.Name, iMenuFontSize, FontStyle.Bold)

        End If
    End Sub

    ''' <summary>
    ''' The framework check runs only for subscribed licenses that have at least one payment of type
    ''' BOOST, 88MTNG or 88UNIFIED. Otherwise nothing is checked or shown.
    ''' </summary>
    Private Sub CheckDotNetFrameWork()

        '20200313 - eWallet.
        If SmartLicenseReader.Instance.CoverIsSubscribe = True _
            And OpenSql("Select AcPaymentCode from AcPayment where Paymenttype in('BOOST','88MTNG','88UNIFIED')").Rows.Count > 0 Then
            '20200313 do eWallet checking here...
            Dim Checknetframework = Get45DotNetVersion.CreateInstance
            Dim has45DotNet As Boolean = Checknetframework.Contain45PlusFromRegistry
            ' A missing 4.5-or-later framework only produces a warning, and the method returns
            ' normally either way.
            If has45DotNet = False Then
                Dim sMsg As String = "System do not contain 4.5 dot net framework. eWallet Payment may not work without 4.5 dotnet framework."
                ShowWaitDialog(sMsg)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The automatic logout fires once the business cut-off date is earlier than today's date;
    ''' until then each tick does nothing.
    ''' </summary>
    Private Sub TimerLogout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLogout.Tick
        If sBusinessCutOffDate < Now.Date Then
            ' The timer is stopped first so the logout runs only once. The open sale is undone
            ' before login is shown.
            TimerLogout.Enabled = False
            UndoNewSales()
            frmLogin.Show()

            ' When a fingerprint device was initialised, the reader is reopened and capture is
            ' directed to frmLogin.OnCaptured. If either step fails, this form is closed.
            If FingerPrint.FingerPrintDeviceInitialise Then
                If Not FingerPrint.OpenReader Then Me.Close()
                If Not FingerPrint.StartCaptureAsync(AddressOf frmLogin.OnCaptured) Then Me.Close()
            End If

            ' Every step below runs after this form has been disposed.
            Me.Dispose()

            If sIsLinkScreenDisplay = "Y" Then
                Try
                    '20190122 Copy VLC.
                    If System.IO.Directory.Exists(Application.StartupPath & "\libvlc") = False Then
                        '1.Decouple program with count file from ftp.....
                        Using download As New frmFileDownload(frmLogin.strRemoteFullFileName, frmLogin.strLocalFullFileName, "1", "0")
                            '2.Download the file into local one........
                            ShowDialogWithSplash(Me, download)
                        End Using
                        CustomerDisplay(sDisplayClose1, sDisplayClose2)
                    End If
                Catch ex As Exception
                    CatchError(51009, "Connection Error ", ex.Message)
                End Try
            End If

            ' Whichever customer display form is configured is told that the counter is closed.
            If sIsLinkScreenDisplay = "Y" Then
                If sIsUseNewScreenDisplay = "Y" Then
                    frmDisplay2.CloseCounter()
                Else
                    frmDisplay.CloseCounter()
                End If
            End If

            ' Login gets focus and a refreshed counter status, and the socket keep-alive runs.
            ' After that, login's shutdown button is clicked from code.
            frmLogin.txtUserName.Focus()
            frmLogin.ShowCounterStatus()

            ClientSocketKeepAlive()

            frmLogin.btnShutDown1.PerformClick()
        End If
    End Sub

    Private Sub btnFassPay_Click(sender As Object, e As EventArgs) Handles btnFassPay.Click
        Using frm = New frmFassPayMisc

            frm.ShowDialog()

        End Using
    End Sub
    ''' <summary>
    ''' When POS point calculation is "Y" and the current header allows points, member points are
    ''' worked out from the header fields. Each branch returns True.
    ''' </summary>
    Private Function CheckIncardPointValid() As Boolean
        '20210115
        If NewSmartInCard.FIsUsePOSPointCalc = "Y" Then
            '20210120
            Dim row As DataRow = DirectCast(BSAccsm.Current, DataRowView).Row
            Dim CalPoint As Decimal = 0D
            If row("AllowPoint").ToString = "Y" Then
                ' The amount passed is Amount less Discount; for example, 50.00 with a 5.00
                ' discount gives 45.00. CInt and CDec throw if any of these fields is empty.
                CalPoint = CalMemberPoint(CInt(row("PointMethod")), row("PointExcludeDiscount").ToString, CDec(row("Points")), CDec(row("PointAmount")), CDec(row("Amount")) - CDec(row("Discount")))
                Return True
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    Private Sub btnBarcodeLabel_Click(sender As Object, e As EventArgs) Handles btnBarcodeLabel.Click
        Using Frm = New frmBarcodeLabel
            Frm.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' Recovers an interrupted payment from RestoreFile\&lt;doc no&gt;\FNBds-Main.xml under the
    ''' startup path. Without an argument, the doc no is this terminal's last ARCSH number from
    ''' GetLastDocNo; with one, the given number is used. If that folder does not exist, nothing
    ''' happens.
    ''' </summary>
    Public Sub CheckRestoreFile(Optional RetrieveSalesDocNo As String = "")
        Dim RootPath As String = Application.StartupPath & "\" & "RestoreFile" & "\"
        Dim DocumentDir As String = RootPath & GetLastDocNo(sTerminal, "ARCSH")
        Dim DocNo As String = GetLastDocNo(sTerminal, "ARCSH")
        If RetrieveSalesDocNo <> "" Then
            DocumentDir = RootPath & RetrieveSalesDocNo
            DocNo = RetrieveSalesDocNo
        End If
        If System.IO.Directory.Exists(DocumentDir) = True Then
            Try
                If frmIncardCustomer.Visible Then frmIncardCustomer.Dispose()

                ' A missing XML file throws here, and the catch then renames the folder just as
                ' the empty-file case does.
                Dim str As String = System.IO.File.ReadAllText(DocumentDir & "\FNBds-Main.xml").Trim
                If str.Length = 0 Then
                    '20200422 If xml file is empty... 
                    ShowWaitDialog("Transaction Restore Failed, restore abort! Click OK to Continue!")
                    ' RenameDirectory takes only the new name, so the folder stays under
                    ' RestoreFile, for example as A100-BROKEN- followed by a 14-digit timestamp.
                    ' Later calls then no longer find it under the doc number.
                    My.Computer.FileSystem.RenameDirectory(DocumentDir, DocNo & "-BROKEN" & "-" & Now.ToString("yyyyMMddHHmmss"))
                    Exit Sub
                End If

                ShowWaitDialog("Incomplete Payment Process Found (" & DocNo & ") . Restore Process Will be Execute!")
                ' The default path replaces the whole dataset with the saved one. An explicit doc
                ' no instead reads into an empty clone of the schema and merges it, which keeps
                ' the rows already loaded.
                If RetrieveSalesDocNo = "" Then
                    FNBDataSet.Clear()
                    FNBDataSet.ReadXml(DocumentDir & "\FNBds-Main.xml")
                    bIsRestoreUncompleteTrx = True
                    '20200407 If got member card - assign incard to arjsldet.
                    Dim row As DataRow = DirectCast(BSAccsm.Current, DataRowView).Row
                    ' A saved member card number is applied again by opening the customer card
                    ' form, triggering its search from code and closing it.
                    If row("InCardNo").ToString <> "" Then
                        frmIncardCustomer.Show()
                        frmIncardCustomer.btnSearch2.PerformClick()
                        frmIncardCustomer.Close()
                    End If
                Else
                    Dim ds As DataSet
                    ds = FNBDataSet.Clone()
                    ds.ReadXml(DocumentDir & "\FNBds-Main.xml")
                    FNBDataSet.Merge(ds)
                    bIsRestoreUncompleteTrx = True
                End If
                ' frmPayment opens modally with the restored data, and bIsRestoreUncompleteTrx is
                ' already True in both branches.
                frmPayment.ShowDialog()

            Catch ex As Exception
                Dim strMsg As String
                strMsg = "CheckRestoreFile() - " & DocNo & " Failed To Recover." & ControlChars.NewLine & _
                        "Error Detail : " & ex.ToString
                ' The doc no and the full exception text are logged before the user sees the
                ' notice and the folder is renamed aside.
                InsertError(60000, "Failed to restore transaction, Transaction will not be restored. ", strMsg.ToString())
                ShowWaitDialog("Transaction Restore Failed, restore abort! Click OK to Continue!")
                My.Computer.FileSystem.RenameDirectory(DocumentDir, DocNo & "-BROKEN" & "-" & Now.ToString("yyyyMMddHHmmss"))
            End Try
        End If
    End Sub
End Class
