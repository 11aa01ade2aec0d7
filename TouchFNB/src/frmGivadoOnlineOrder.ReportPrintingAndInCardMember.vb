' Prints reports for the online orders selected in the master grid, pauses auto-refresh while rows
' are selected or a user action is running, and copies a card member record from the InCard
' service into the main form's card object. Printing reads DocumentNo from each selected row and
' passes it to a stored procedure call that GenerateReport runs with a report template. Member
' lookup logs in when there is no session code, searches by card number, and hands a single match
' to frmMain.NewSmartInCard.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class frmGivadoOnlineOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The summary joins all selected document numbers into one comma-separated string so that one
    ''' report covers them all. For example, rows A1 and B2 give "A1,B2". The other report types
    ''' print once per selected row. PrintType goes through CInt, so it must hold a numeric string.
    ''' </summary>
    Private Sub S2GoOrder(ByVal sReportType As String, ByVal PrintType As String)
        If sReportType = "PICKLISTSUMM" Then
            Dim sOrderList As String = String.Empty
            Dim isFirstOrder As Boolean = True
            For Each RowIndex As Integer In SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows
                If isFirstOrder = True Then
                    sOrderList = SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(RowIndex, "DocumentNo")
                    isFirstOrder = False
                Else
                    sOrderList = sOrderList + "," + SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(RowIndex, "DocumentNo")
                End If
            Next

            ' With no rows selected the list stays empty and no report is generated.
            If sOrderList = String.Empty Then Exit Sub
            GenerateReport("Exec pfRpSolvadexPickingListSummary " & stQuotedStr(sOrderList), "SolvaDex", "S2GoPickListSummary.mrt", CInt(PrintType), "")
        Else
            ' A report type that matches no branch prints nothing. SHIPPINGLABEL uses the same
            ' procedure as ORDERLIST with a different template.
            For Each RowIndex As Integer In SmartGivadoOnlineOrderList.gvMaster.GetSelectedRows
                If sReportType = "ORDERLIST" Then
                    GenerateReport("Exec pfRpSolvadexOrder " & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(RowIndex, "DocumentNo")), "SolvaDex", "S2GoOrder.mrt", CInt(PrintType), "")
                ElseIf sReportType = "PICKLIST" Then
                    GenerateReport("Exec pfRpSolvadexPickingList " & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(RowIndex, "DocumentNo")), "SolvaDex", "S2GoPickList.mrt", CInt(PrintType), "")
                ElseIf sReportType = "SHIPPINGLABEL" Then
                    GenerateReport("Exec pfRpSolvadexOrder " & stQuotedStr(SmartGivadoOnlineOrderList.gvMaster.GetRowCellValue(RowIndex, "DocumentNo")), "SolvaDex", "S2GoShippingLabel.mrt", CInt(PrintType), "")
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Any selection or user action in progress stops TimerRefresh, so the list is not reloaded
    ''' under the user. The timer restarts only when neither holds and the auto-refresh setting is
    ''' "Y".
    ''' </summary>
    Private Sub TimerCheckSelectedRow_Tick(sender As Object, e As EventArgs) Handles TimerCheckSelectedRow.Tick
        If SmartGivadoOnlineOrderList.gvMaster.SelectedRowsCount >= 1 Or bIsUserActionInProgress = True Then
            TimerRefresh.Stop()
            Return
        Else
            If DefaultSetting.sSolvaDexIsAutoRefresh = "Y" Then
                TimerRefresh.Start()
            End If
        End If
    End Sub

    Private Sub InCardInsertMemberRecord(ByVal sInCardNo As String)
        Dim oSIM As New SmartIncardManager
        Dim oSI As New SmartIncard

        ' Login is tried only when there is no session code. If the code is still empty
        ' afterwards, the search is skipped and sResult stays Nothing, which VB compares as equal
        ' to "", so nothing is copied.
        If frmMain.NewSmartInCard.SesCode = "" Then
            oSIM.DoLogin(frmMain.NewSmartInCard)
        End If

        Dim sResult As String

        If frmMain.NewSmartInCard.SesCode <> "" Then
            sResult = oSIM.MemberSearch(sInCardNo, "", "", 0, Date.MinValue)
        End If

        If sResult <> "" Then
            Dim objList As SmartIncardManager.INCardMember = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(sResult)

            ' The member is copied only when the search completed, exactly one card matched and
            ' its card number is not empty. Expiry goes through CDate, so it must be a parseable
            ' date.
            If objList.Status = "COMPLETE" Then
                If CDec(objList.TotalCard) = 1 Then

                    If objList.CardMember(0).CardNumber <> "" Then
                        'object return successfully
                        frmMain.NewSmartInCard.InCardInsertMemberRecord(objList.CardMember(0).CardNumber, objList.CardMember(0).CardCustomerName,
                                               objList.CardMember(0).IDNo, CDate(objList.CardMember(0).Expiry),
                                               objList.CardMember(0).CardPackageID, objList.CardMember(0).MemberLvl,
                                               objList.CardMember(0).PriceLvl, objList.CardMember(0).CardType,
                                               objList.CardMember(0).StampEn, objList.CardMember(0).Addr1,
                                               objList.CardMember(0).Addr2, objList.CardMember(0).Poskod,
                                               objList.CardMember(0).City, objList.CardMember(0).State,
                                               objList.CardMember(0).RegDate, objList.CardMember(0).Mobile,
                                               objList.CardMember(0).HomeNo, objList.CardMember(0).MAPEn,
                                               objList.CardMember(0).LastName, objList.CardMember(0).Salutation)
                    End If
                End If
            End If
        End If
    End Sub

End Class
