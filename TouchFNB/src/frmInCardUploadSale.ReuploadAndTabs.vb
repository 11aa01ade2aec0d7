Imports Newtonsoft.Json
Imports SmartIMSConnection.SmartIMS
Imports Stimulsoft.Report

Partial Public Class frmInCardUploadSale
    Inherits System.Windows.Forms.Form

    Private Sub btnReuploadErrorRecord_Click(sender As Object, e As EventArgs) Handles btnReuploadErrorRecord.Click
        ' Only error records marked IsUpload = 'Y' are sent again. Select returns a fixed array,
        ' so refilling the table later does not affect this loop.
        Dim dataRow() As DataRow = Me.LookUpDataSet.IncardErrorUploadRecord.Select("IsUpload = 'Y'")

        Dim iRecCount, iCount As Integer
        iRecCount = dataRow.Length

        Me.Cursor = Cursors.WaitCursor

        For Each dr As DataRow In dataRow
            iCount = iCount + 1
            ' Shows progress such as "Process Upload Record 2 of 5".
            FuncLib.ShowWaitDialog("Process Upload Record " & iCount.ToString() & " of " & iRecCount.ToString(), False, "")

            IncardSales(dr)

        Next
        FuncLib.CloseWaitDialog(Me)

        ' The table is cleared and refilled so the grid shows the error records as they are now
        ' stored.
        Me.LookUpDataSet.IncardErrorUploadRecord.Clear()
        IncardErrorUploadRecordTableAdapter.Fill(Me.LookUpDataSet.IncardErrorUploadRecord)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds the stamp list for one document and sends it only when there is at least one stamp
    ''' group.
    ''' </summary>
    Private Sub DoIncardGetStampTransaction(ByVal nRow As DataRow)
        Dim sTempStamp As String = ""
        Dim dtStampCollect As DataTable, dtStampTarget As DataTable

        dtStampCollect = FuncLib.OpenSql("Select * From AcCSMInCardStampTrx where DocumentNo = " + FuncLib.stQuotedStr(nRow("DocumentNo")))

        ' A two-column table (StampId, EarnQuantity) is built from the document's non-deleted
        ' stamp rows as input to GroupBy.
        dtStampTarget = New DataTable

        dtStampTarget.Columns.Add("StampId", GetType(System.String))
        dtStampTarget.Columns.Add("EarnQuantity", GetType(System.Int32))

        For Each dr As DataRow In dtStampCollect.Rows
            If dr.RowState <> DataRowState.Deleted Then
                dtStampTarget.Rows.Add(dr("AcInCardStampId"), dr("InCardStamp"))
            End If
        Next

        ' The grouped table is read below through its "StampID" and "Count" columns.
        Dim dtGroup As DataTable = FuncLib.GroupBy("StampID", "EarnQuantity", dtStampTarget)

        For Each dr As DataRow In dtGroup.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If sTempStamp <> "" Then
                    sTempStamp = sTempStamp + ","
                End If

                ' Each group becomes an object with the quantity as a string, for example
                ' {"ID":"A","Q":"2"}, and entries are joined with commas.
                sTempStamp = sTempStamp +
                             "{" + Chr(34) + "ID" + Chr(34) + ":" + Chr(34) + dr("StampID") + Chr(34) + "," +
                                    Chr(34) + "Q" + Chr(34) + ":" + Chr(34) + dr("Count").ToString + Chr(34) + "}"
            End If
        Next

        ' Two groups, for example, give [{"ID":"A","Q":"2"},{"ID":"B","Q":"1"}].
        sTempStamp = "[" + sTempStamp + "]"

        If dtGroup.Rows.Count <> 0 Then
            IncardGetStamp(sTempStamp, dtGroup, nRow)
        End If

    End Sub

    ''' <summary>
    ''' Sends one document's stamps to InCard and writes the opening, balance and approval number,
    ''' or the failure message, back to AcCSMInCardStampTrx for each stamp ID.
    ''' </summary>
    Private Sub IncardGetStamp(ByVal sStamp As String, ByVal dtStampCollect As DataTable, ByVal sRow As DataRow)
        Dim stampAdapter As New FNBDataSetTableAdapters.AcCSMINCardStampTrxTableAdapter
        Dim tmpLine As DataRow

        Try
            Dim objStamp = New SmartIncardManager, oStamp = New SmartIncard
            Dim sReadStampJson As String = ""

            ' A login is done only when there is no session. If there is still none, the routine
            ' returns and nothing is written.
            If frmMain.NewSmartInCard.SesCode = "" Then
                objStamp.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode = "" Then
                Exit Sub
            Else
                ' The shared card object on frmMain keeps this row's CardID after the call.
                frmMain.NewSmartInCard.CardNo = sRow("CardID")
                sReadStampJson = objStamp.GetStamp(frmMain.NewSmartInCard, sRow("documentNO"), sRow("Amount"), sStamp)

            End If

            If sReadStampJson <> "" Then
                Dim dt As New DataTable
                ' Rows.Find below needs this table to have a primary key on the stamp ID.
                dt = objStamp.ReadGetStampJson(sReadStampJson, dtStampCollect, False)

                ' Only the first row's status decides whether the whole document succeeded or
                ' failed.
                If dt.Rows(0)("Status") = "BALANCE" Or dt.Rows(0)("Status") = "COMPLETE" Then

                    For Each dr As DataRow In dtStampCollect.Rows
                        If dr.RowState <> DataRowState.Deleted Then
                            tmpLine = dt.Rows.Find(dr("StampId"))

                            ' A stamp missing from the reply shows a message, but the loop goes on
                            ' to the other stamps.
                            If tmpLine Is Nothing Then
                                ShowWaitDialog("Error Get Stamp Balance,Kindly Contact Vendor", True, "")
                            Else
                                ExecSQL("update AcCSMINCardStampTrx set InCardOpenStamp = " + stQuotedStr(tmpLine("StampOpening")) + " , InCardStampBalance = " + stQuotedStr(tmpLine("StampBalance")) + " , InCardStampApprovalNo = " + stQuotedStr(tmpLine("ApprovalNo")) + "   Where Documentno= " + stQuotedStr(sRow("documentNO")) + " and AcIncardStampID = " + stQuotedStr(dr("StampId")))
                            End If

                        End If
                    Next

                Else
                    ' On failure, the first row's statusMsg is written to every stamp of the
                    ' document.
                    For Each dr As DataRow In dtStampCollect.Rows
                        ExecSQL("update AcCSMINCardStampTrx set InCardStampFailedUpload = " + stQuotedStr(dt.Rows(0)("statusMsg")) + " Where Documentno= " + stQuotedStr(sRow("documentNO")) + " and AcIncardStampID = " + stQuotedStr(dr("StampId")))
                    Next
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "INCard Get Stamp"
                    frmIncardProcess.ProcessJsonResult(sReadStampJson)
                    ' DoEvents lets the process form paint before the caller moves on to the next
                    ' row.
                    Application.DoEvents()
                End If

            End If

        Catch ex As Exception
            ' Any exception is reported with code 99004, and the caller's loop continues with the
            ' next row.
            CatchError(99004, "InCard Process Error", ex.Message)
        End Try

    End Sub

#Region "Button"
    ''' <summary>
    ''' One handler serves all four radio buttons. Summary, Upload, Failed and Complete select tabs
    ''' 0 to 3, and each shows its own button.
    ''' </summary>
    Private Sub rdBrowse_CheckedChanged(sender As Object, e As EventArgs) Handles rdComplete.CheckedChanged, rdFailed.CheckedChanged, rdUpload.CheckedChanged, rdSummary.CheckedChanged
        ResetRBFontColor()
        ResetSubmitButton()
        If rdSummary.Checked Then
            xtcSummary.SelectedTabPageIndex = 0
            rdSummary.ForeColor = Color.Black
            btnOK.Visible = True
        ElseIf rdUpload.Checked Then
            xtcSummary.SelectedTabPageIndex = 1
            rdUpload.ForeColor = Color.Black
            btnOK.Visible = True
        ElseIf rdFailed.Checked Then
            xtcSummary.SelectedTabPageIndex = 2
            rdFailed.ForeColor = Color.Black
            btnReuploadErrorRecord.Visible = True
        ElseIf rdComplete.Checked Then
            xtcSummary.SelectedTabPageIndex = 3
            rdComplete.ForeColor = Color.Black
            btnShowAllHistory.Visible = True
        End If
    End Sub

    Private Sub ResetRBFontColor()
        rdSummary.ForeColor = Color.FromArgb(188, 195, 213)
        rdUpload.ForeColor = Color.FromArgb(188, 195, 213)
        rdFailed.ForeColor = Color.FromArgb(188, 195, 213)
        rdComplete.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub

    ''' <summary>
    ''' All three action buttons are hidden first, so only the checked option's button is visible.
    ''' </summary>
    Private Sub ResetSubmitButton()
        btnOK.Visible = False
        btnReuploadErrorRecord.Visible = False
        btnShowAllHistory.Visible = False
    End Sub
#End Region

    Private Sub frmInCardUploadSale_Load(sender As Object, e As EventArgs) Handles Me.Load
        IncardErrorUploadRecordTableAdapter.Fill(Me.LookUpDataSet.IncardErrorUploadRecord)
        ' Checking rdSummary raises CheckedChanged, which selects tab 0 and shows btnOK.
        rdSummary.Checked = True
    End Sub

    ''' <summary>Opened for an automatic upload (at open or close counter), it uploads at once.</summary>
    Private Sub frmInCardUploadSale_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' With FIsAutoUpload set, the upload starts as soon as the form is shown, with no click
        ' needed.
        If FIsAutoUpload Then btnOK.PerformClick()
    End Sub

    ''' <summary>Uploads every pending member sale and stamp collection, then closes.</summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        ' All sales in dtSale are uploaded before the stamp collections in dtStamp.
        For Each dr As DataRow In dtSale.Rows
            IncardSales(dr)
        Next
        For Each dr As DataRow In dtStamp.Rows
            DoIncardGetStampTransaction(dr)
        Next
        Me.Cursor = Cursors.Default
        ' The form closes after both loops, whether or not any row failed.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the radio buttons in step when the tab is changed directly. Each index checks its
    ''' matching button.
    ''' </summary>
    Private Sub xtcSummary_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtcSummary.SelectedPageChanged
        Select Case xtcSummary.SelectedTabPageIndex
            Case 0 : rdSummary.Checked = True
            Case 1 : rdUpload.Checked = True
            Case 2 : rdFailed.Checked = True
            Case 3 : rdComplete.Checked = True
        End Select
    End Sub

End Class
