' Reads weighing-scale barcodes into item-code and quantity/amount fields, opens the promotion
' detail dialogs, shows stock balances per counter, checks stored-value card balances and routes
' member-code entry. IsWeighingItem leaves its results in form-level fields (iWeighingType,
' iWeighingM2Type, isWeightItem, iWeightQtyAmt, dWeightM2ItemAmount, dWeightM2Quantity) as well as
' returning a flag and rewriting the caller's barcode. The modal dialogs are opened with
' TimerBarcode stopped and are followed by a restart once they close. The balance check caches
' CompanyID, SQLCounter and SQLConnString after its first successful lookup, and it resets and
' refills dsBalance on every run.
Imports System.Xml
Imports System.Text
Imports SmartIMSConnectionLib
Imports DevExpress.XtraGrid
Imports System.Windows.Forms.AxHost

Partial Public Class frmKiosk2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each substring position and length comes from DefaultSetting, so the layouts in the header
    ''' comment are examples of what those settings can describe. Method 1 is tried first, and
    ''' method 2 is tried only when method 1 is switched off. On a match the barcode part replaces
    ''' sBarcode. On no match sBarcode is set to an empty string, and on an exception it is left
    ''' unchanged.
    ''' </summary>
    Public Function IsWeighingItem(ByVal sWeighingCode As String, ByRef sBarcode As String) As Boolean
        ' ------ weighing barcode format ------
        ' 20 + 5 AP (item code) + 5 AP (total amount) + 1 AP (checksum)
        ' 21 + 7 AP (item code) + 3 AP (quantity) + 1 AP (checksum)
        ' ------ weighing method 2 -------
        ' 23044005002759500001310
        ' 23 + 6 AP (item code) + 6 AP (total amount) + 5 AP (quantity with decimal point)+ 1 AP (checksum)
        ' 23044005002759500001000    (same format for qty without decimal point)
        Dim sTempPrefix As String = String.Empty
        Dim sTempBarcode As String = String.Empty
        Dim sTempAmount As String = String.Empty
        Dim sTempQuantity As String = String.Empty
        Dim sItemCode As String = String.Empty

        Try
            ' Default result. The method-1 no-match branch does not assign the result again, so
            ' this line is what makes it return False.
            IsWeighingItem = False
            If DefaultSetting.sIsWeighing = "Y" Then
                ' The prefix length is taken straight from iWeightPrefixTo, while the barcode and
                ' amount spans below are computed as To - From + 1. Mid returns an empty string
                ' when the start is past the end of the code, so a short scan simply fails to
                ' match.
                sTempPrefix = Mid(sWeighingCode, DefaultSetting.iWeightPrefixFrom, DefaultSetting.iWeightPrefixTo)
                ' The quantity prefix is tested first, so if both prefix settings hold the same
                ' text, every match is treated as type 1.
                If sTempPrefix = DefaultSetting.sWeightPrefixQty Then
                    iWeighingType = 1
                    isWeightItem = True
                    IsWeighingItem = True
                ElseIf sTempPrefix = DefaultSetting.sWeightPrefixAmt Then
                    iWeighingType = 2
                    isWeightItem = True
                    IsWeighingItem = True
                Else
                    iWeighingType = 0
                    isWeightItem = False
                End If

                If iWeighingType <> 0 Then
                    ' Inclusive span: with From = 3 and To = 7 the length is 7 - 3 + 1 = 5, so
                    ' characters 3 to 7 are taken.
                    sTempBarcode = Mid(sWeighingCode, DefaultSetting.iWeightBarcodeFrom, DefaultSetting.iWeightBarcodeTo - DefaultSetting.iWeightBarcodeFrom + 1)
                    ' Whether this number is a quantity or a total amount depends only on
                    ' iWeighingType. The digits are stored as read, with no decimal scaling
                    ' applied here.
                    sTempAmount = Mid(sWeighingCode, DefaultSetting.iWeightQtyAmtFrom, DefaultSetting.iWeightQtyAmtTo - DefaultSetting.iWeightQtyAmtFrom + 1)
                    ' CType throws on non-numeric text. The catch then zeroes the type and
                    ' clears IsWeighingItem; sBarcode is not assigned.
                    iWeightQtyAmt = CType(sTempAmount, Double)
                Else
                    iWeighingType = 0
                End If
                ' When neither prefix matched, sTempBarcode is still empty, so the caller's
                ' barcode is overwritten with an empty string.
                sBarcode = sTempBarcode

            ElseIf DefaultSetting.sIsWeighingMethod2 = "Y" Then
                isWeightItem = False
                ' Same convention as method 1: the prefix length is the To setting itself, not a
                ' computed span.
                sItemCode = Mid(sWeighingCode, DefaultSetting.iWeightM2PrefixFrom, DefaultSetting.iWeightM2PrefixTo)
                ' The with-decimal and without-decimal prefixes lead to the same parsing below.
                ' This method inserts no decimal point, and the two cases differ only in the value
                ' left in iWeighingM2Type.
                If sItemCode = DefaultSetting.sWeightM2PrefixQtyWithDecimal Then
                    iWeighingM2Type = 1
                    isWeightItem = True
                    IsWeighingItem = True
                ElseIf sItemCode = DefaultSetting.sWeightM2PrefixQtyWithoutDecimal Then
                    iWeighingM2Type = 2
                    isWeightItem = True
                    IsWeighingItem = True
                Else
                    iWeighingM2Type = 0
                    isWeightItem = False
                    IsWeighingItem = False
                End If

                If iWeighingM2Type <> 0 Then
                    sTempBarcode = Mid(sWeighingCode, DefaultSetting.iWeightM2BarcodeFrom, DefaultSetting.iWeightM2BarcodeTo - DefaultSetting.iWeightM2BarcodeFrom + 1)
                    sTempAmount = Mid(sWeighingCode, DefaultSetting.iWeightM2AmtFrom, DefaultSetting.iWeightM2AmtTo - DefaultSetting.iWeightM2AmtFrom + 1)
                    sTempQuantity = Mid(sWeighingCode, DefaultSetting.iWeightM2QtyFrom, DefaultSetting.iWeightM2QtyTo - DefaultSetting.iWeightM2QtyFrom + 1)
                    ' Leading zeros vanish in the conversion, so a field of "00150" becomes 150.
                    ' Non-numeric digits throw and fall into the Catch.
                    dWeightM2ItemAmount = CType(sTempAmount, Double)
                    dWeightM2Quantity = CType(sTempQuantity, Double)
                Else
                    iWeighingM2Type = 0
                End If

                ' As in method 1, a non-matching code clears the caller's barcode.
                sBarcode = sTempBarcode

            End If
        Catch ex As Exception
            ' Every weighing flag from both methods is reset here, so a failed parse can never
            ' leave a half-set weighing state behind.
            iWeighingType = 0
            iWeighingM2Type = 0
            isWeightItem = False
            IsWeighingItem = False
        End Try
    End Function

    ''' <summary>
    ''' The five promotion Click handlers share one pattern and differ only in the dialog title and
    ''' the dsDetail table shown. The DataMember must name a table present in dsDetail for the grid
    ''' to show rows. TimerBarcode stays stopped while the modal dialog is open and is restarted
    ''' after the dialog is disposed.
    ''' </summary>
    Private Sub chkAddOnPromo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAddOnPromo.Click
        If chkAddOnPromo.EditValue Is "Y" Then
            Using ofrm As New frmKioskDetail
                TimerBarcode.Stop()
                ofrm.lblkiosk.Text = "Add On Promotion" & " - " & lblBarCode.Text
                ofrm.grdKiosk.DataSource = dsDetail
                ofrm.grdKiosk.DataMember = "AddOn"
                ofrm.ShowDialog()
            End Using
            TimerBarcode.Start()
        End If
    End Sub

    ''' <summary>
    ''' The hand cursor is shown under the same EditValue test that the Click handler uses, so the
    ''' pointer only suggests a click when clicking will open the dialog.
    ''' </summary>
    Private Sub chkAddOnPromo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAddOnPromo.MouseHover
        If chkAddOnPromo.EditValue Is "Y" Then
            chkAddOnPromo.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            chkAddOnPromo.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the add-on handler, bound to the BuyAndFree table.
    ''' </summary>
    Private Sub chkBuyAndFreePromo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBuyAndFreePromo.Click
        If chkBuyAndFreePromo.EditValue Is "Y" Then
            Using ofrm As New frmKioskDetail
                TimerBarcode.Stop()
                ofrm.lblkiosk.Text = "Buy And Free Promotion" & " - " & lblBarCode.Text
                ofrm.grdKiosk.DataSource = dsDetail
                ofrm.grdKiosk.DataMember = "BuyAndFree"
                ofrm.ShowDialog()
            End Using
            TimerBarcode.Start()
        End If
    End Sub

    Private Sub chkBuyAndFreePromo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBuyAndFreePromo.MouseHover
        If chkBuyAndFreePromo.EditValue Is "Y" Then
            chkBuyAndFreePromo.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            chkBuyAndFreePromo.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the MixAndMatch table.
    ''' </summary>
    Private Sub chkMixAndMatchPromo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMixAndMatchPromo.Click
        If chkMixAndMatchPromo.EditValue Is "Y" Then
            Using ofrm As New frmKioskDetail
                TimerBarcode.Stop()
                ofrm.lblkiosk.Text = "Mix And Match Promotion" & " - " & lblBarCode.Text
                ofrm.grdKiosk.DataSource = dsDetail
                ofrm.grdKiosk.DataMember = "MixAndMatch"
                ofrm.ShowDialog()
            End Using
            TimerBarcode.Start()
        End If
    End Sub

    Private Sub chkMixAndMatchPromo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMixAndMatchPromo.MouseHover
        If chkMixAndMatchPromo.EditValue Is "Y" Then
            chkMixAndMatchPromo.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            chkMixAndMatchPromo.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the RangeDisc table.
    ''' </summary>
    Private Sub chkRangeDiscPromo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRangeDiscPromo.Click
        If chkRangeDiscPromo.EditValue Is "Y" Then
            Using ofrm As New frmKioskDetail
                TimerBarcode.Stop()
                ofrm.lblkiosk.Text = "Range Discount Promotion" & " - " & lblBarCode.Text
                ofrm.grdKiosk.DataSource = dsDetail
                ofrm.grdKiosk.DataMember = "RangeDisc"
                ofrm.ShowDialog()
            End Using
            TimerBarcode.Start()
        End If
    End Sub

    Private Sub chkRangeDiscPromo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRangeDiscPromo.MouseHover
        If chkRangeDiscPromo.EditValue Is "Y" Then
            chkRangeDiscPromo.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            chkRangeDiscPromo.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same flow, bound to the Pwp table.
    ''' </summary>
    Private Sub chkPwpPromo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPwpPromo.Click
        If chkPwpPromo.EditValue Is "Y" Then
            Using ofrm As New frmKioskDetail
                TimerBarcode.Stop()
                ofrm.lblkiosk.Text = "PWP Promotion" & " - " & lblBarCode.Text
                ofrm.grdKiosk.DataSource = dsDetail
                ofrm.grdKiosk.DataMember = "Pwp"
                ofrm.ShowDialog()
            End Using
            TimerBarcode.Start()
        End If
    End Sub

    Private Sub chkPwpPromo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPwpPromo.MouseHover
        If chkPwpPromo.EditValue Is "Y" Then
            chkPwpPromo.Cursor = System.Windows.Forms.Cursors.Hand
        Else
            chkPwpPromo.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Shows the stock balance of the current StockID at each counter, with the default counter's
    ''' own balance in a separate label. The access check runs before the timer is stopped. Because
    ''' the later early exits sit inside the Try, the Finally block restarts TimerBarcode on every
    ''' path, including the empty-StockID exit where the timer was never stopped.
    ''' </summary>
    Private Sub btnCheckBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckBalance.Click
        Dim BalanceXML As XmlNode

        ' Check User Access
        If CheckUserAccess("10238") = False Then Exit Sub

        Try
            If StockID = "" Then
                Exit Sub
            Else
                TimerBarcode.Stop()
            End If

            ' GALSARO reads balances straight from the back office. Any other integration type
            ' runs the query on the counter group's local SQL connection string.
            If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                Dim companyRow() As DataRow
                ' Both branches connect and log in to the back office on every click before
                ' running any query.
                SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                Dim objErr As New SmartAccErrMsgList

                ' CompanyID is looked up only while it is empty. If the query returns no rows it
                ' stays empty, so the next click tries again.
                If CompanyID = String.Empty Then
                    Dim sCmd As New SmartCommand("Select AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s")
                    sCmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt1 = sCmd.ExecuteDataTable(objErr)

                    If dt1.Rows.Count > 0 Then
                        CompanyID = dt1.Rows(0).Item(0).ToString
                    End If
                End If

                If CompanyID <> String.Empty Then
                    Dim sSQL As New System.Text.StringBuilder
                    ' For each location, the inner query converts every UOM's balance to the root
                    ' unit with ufnStockRootUOMRate and sums it. For example, 2 boxes at rate 12
                    ' plus 5 units at rate 1 give 29. The join back to AcStockCompany keeps only
                    ' the base-UOM row, so the result has one row per location, carrying the base
                    ' UOM code and description.
                    sSQL.AppendLine("SELECT b.AcLocationID As Counter, a.AcStockUOMID, a.StockDescription1, Cast(Round(b.TotalQty,4) as decimal(18,4)) As BalanceQty")
                    sSQL.AppendLine("FROM AcStockCompany a JOIN (SELECT x.AcCompanyID, x.AcLocationID, x.AcStockID, SUM(dbo.ufnStockRootUOMRate(x.AcCompanyID, x.AcStockID, x.AcStockUOMID) * x.BalanceQuantity) as TotalQty")
                    sSQL.AppendLine("FROM AcStockBalanceLocation x WHERE x.AcStockID = @AcStockID#s AND x.AcCompanyID = @AcCompanyID#s")
                    sSQL.AppendLine("GROUP BY x.AcCompanyID, x.AcLocationID, x.AcStockID) as b")
                    sSQL.AppendLine("ON b.AcCompanyID = a.AcCompanyID AND b.AcStockID = a.AcStockID")
                    sSQL.AppendLine("WHERE a.AcStockID=@AcStockID#s AND a.AcCompanyID = @AcCompanyID#s AND a.AcStockUOMID = a.AcStockUOMIDBaseID")

                    Dim cmd1 As New SmartCommand(sSQL.ToString)
                    cmd1.SetParameter("AcCompanyID", CompanyID)
                    cmd1.SetParameter("AcStockID", StockID)
                    Dim dt = cmd1.ExecuteDataTable(objErr)

                    ' "NA" remains in the label when the default counter has no balance row.
                    Dim sQuantity As String = "NA"
                    If dt.Rows.Count > 0 Then
                        Using ofrm As New frmKioskQuantity
                            ofrm.lblStockID.Text = StockID
                            ofrm.lblUOM.Text = dt.Rows(0).Item("AcStockUOMID").ToString
                            ofrm.lblDescription.Text = dt.Rows(0).Item("StockDescription1").ToString

                            ' The UOM and description are copied to the labels first and then
                            ' dropped, so the grid shows only the counter and balance columns.
                            dt.Columns.Remove("AcStockUOMID")
                            dt.Columns.Remove("StockDescription1")

                            ' Reset clears the previous check's tables so that Tables(0) is always
                            ' this result.
                            dsBalance.Reset()
                            dsBalance.Tables.Add(dt)
                            ofrm.grdKiosk.DataSource = dsBalance
                            ofrm.grdKiosk.DataMember = dsBalance.Tables(0).TableName

                            ' The counter code is placed inside a quoted filter literal, so it
                            ' must not contain a single quote. A quote would make Select throw,
                            ' and the Catch would report the error.
                            companyRow = dt.Select("Counter='" & DefaultSetting.sDefaultCounter & "'")
                            If companyRow.Length > 0 Then
                                sQuantity = companyRow(0).Item("BalanceQty").ToString
                            End If

                            ofrm.lblBalance.Text = sQuantity
                            ofrm.ShowDialog()
                        End Using

                    Else
                        ShowWaitDialog("Stock not available.", True, "")
                        TimerBarcode.Start()
                        Exit Sub
                    End If
                Else
                    ShowWaitDialog("Not available.", True, "")
                    TimerBarcode.Start()
                    Exit Sub
                End If
            Else
                SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                Dim objErr As New SmartAccErrMsgList

                ' SQLCounter is fetched once, tested by its column count. A result with columns
                ' but no rows is therefore kept, and the "Not available." path is taken on later
                ' clicks too. It lists the counters in the same client-socket group as the default
                ' counter, choosing the most recently edited group.
                If SQLCounter.Columns.Count < 1 Then
                    Dim cmdSql As New SmartCommand("Select AcLocationID From AcClientSocketSQLCounter Where AcClientSocketSQLID=(Select Top 1 AcClientSocketSQLID From AcClientSocketSQLCounter Where AcLocationID=@AcLocationID#s Order By EditDate Desc)")
                    cmdSql.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    SQLCounter = cmdSql.ExecuteDataTable(objErr)
                End If

                ' The local connection string belongs to the default counter's company, taking the
                ' most recently edited entry. It is cached once non-empty.
                If SQLConnString = String.Empty Then
                    Dim cmdSQLCon As New SmartCommand("Select Top 1 LocalConnectionString From AcClientSocketSQL Where AcCompanyID=(Select Top 1 AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s) Order By EditDate Desc")
                    cmdSQLCon.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt1 = cmdSQLCon.ExecuteDataTable(objErr)
                    If dt1.Rows.Count > 0 Then
                        SQLConnString = dt1.Rows(0).Item(0).ToString
                    End If
                End If

                ' Both the counter list and a connection string are needed, otherwise the message
                ' is shown and the method returns.
                If SQLCounter.Rows.Count > 0 AndAlso SQLConnString <> String.Empty Then
                    Dim csql As New SmartCommand("Select a.Counter,a.BalanceQty,b.Uom,b.UomDescription From AcStkBal a Join AcStkUOM b On a.Code=b.StockID Where a.Code=@Code#s And b.IsBaseUom='Y'")
                    csql.SetParameter("Code", StockID)
                    ' The query runs against the local connection string and returns its rows as
                    ' XML. That XML is then loaded into dsBalance below.
                    BalanceXML = SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLGetXML(csql.GenerateScript(csql.SQL), SQLConnString)

                    Using oXmlTextReader As New XmlTextReader(BalanceXML.OuterXml, XmlNodeType.Element, Nothing)
                        dsBalance.Reset()
                        dsBalance.ReadXml(oXmlTextReader)
                    End Using

                    If dsBalance.Tables.Count > 0 AndAlso dsBalance.Tables(0).Rows.Count > 0 Then
                        Dim sQuantity As String = "NA"
                        ' The loop walks from last to first so that deleting a row does not shift
                        ' the rows still to be visited. The default counter's balance is read
                        ' before the group test, so it fills the label even when that counter is
                        ' not in SQLCounter.
                        For iLoopCounter As Integer = dsBalance.Tables(0).Rows.Count - 1 To 0 Step -1
                            If dsBalance.Tables(0).Rows(iLoopCounter).Item("Counter").ToString = DefaultSetting.sDefaultCounter Then
                                sQuantity = dsBalance.Tables(0).Rows(iLoopCounter).Item("BalanceQty").ToString
                            End If
                            Dim sCounterRows() As DataRow
                            sCounterRows = SQLCounter.Select("AcLocationID='" & dsBalance.Tables(0).Rows(iLoopCounter).Item("Counter").ToString & "'")
                            ' Counters outside the group are dropped from the grid.
                            If sCounterRows.Length = 0 Then
                                dsBalance.Tables(0).Rows(iLoopCounter).Delete()
                            End If
                        Next

                        ' The UOM labels come from the first remaining row, and the column
                        ' removals mirror those in the back-office branch.
                        Using ofrm As New frmKioskQuantity
                            ofrm.lblStockID.Text = StockID
                            ofrm.lblUOM.Text = dsBalance.Tables(0).Rows(0).Item("Uom").ToString
                            ofrm.lblDescription.Text = dsBalance.Tables(0).Rows(0).Item("UomDescription").ToString
                            dsBalance.Tables(0).Columns.Remove("Uom")
                            dsBalance.Tables(0).Columns.Remove("UomDescription")
                            ofrm.grdKiosk.DataSource = dsBalance
                            ofrm.grdKiosk.DataMember = dsBalance.Tables(0).TableName
                            ofrm.lblBalance.Text = sQuantity
                            ofrm.ShowDialog()
                        End Using

                    Else
                        ShowWaitDialog("Stock not available.", True, "")
                        TimerBarcode.Start()
                        Exit Sub
                    End If
                Else
                    ShowWaitDialog("Not available.", True, "")
                    TimerBarcode.Start()
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' Any failure in either branch, including a failed login or query, is shown as a
            ' message, and the Finally block still restarts the timer.
            ShowWaitDialog("Error" & vbCrLf & ex.Message, True, "")
        Finally
            TimerBarcode.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Closing the stock search popup loads whatever text the box holds as the item to look up.
    ''' </summary>
    Private Sub cboSearchStock_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles cboSearchStock.Closed
        GetItem(cboSearchStock.Text)
    End Sub

    ''' <summary>
    ''' A card swipe beginning with "%" and longer than 30 characters is cut to 16 characters
    ''' starting at zero-based index 12, so a 40-character swipe keeps its characters 13 to 28.
    ''' Shorter entries pass unchanged. Enter calls the check even on an empty box, which makes the
    ''' check show its prompt.
    ''' </summary>
    Private Sub txtIncardNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtIncardNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtIncardNo.Text <> "" Then
                If txtIncardNo.Text.Substring(0, 1) = "%" Then  'Add track 1 checking
                    If txtIncardNo.Text.Length > 30 Then
                        txtIncardNo.Text = txtIncardNo.Text.Substring(12, 16)
                    End If
                End If
            End If
            CheckInCardBalance()
        End If
    End Sub

    ''' <summary>
    ''' Logs in through frmMain.NewSmartInCard on every call, and queries the balance only when that
    ''' login leaves a non-empty SesCode. An empty reply leaves the labels unchanged. The wait
    ''' cursor is reset after the Try, so it is restored even when an exception is shown.
    ''' </summary>
    Private Sub CheckInCardBalance()
        If txtIncardNo.Text = "" Then
            ShowWaitDialog("Please Key in the Card No.", True, "")
        Else
            Try

                Me.Cursor = Cursors.WaitCursor

                Dim oSmartIncardManager As New SmartIncardManager
                Dim oSmartIncard As New SmartIncard

                oSmartIncardManager.DoLogin(frmMain.NewSmartInCard)

                If frmMain.NewSmartInCard.SesCode <> "" Then
                    Dim sResult As String
                    Dim newMemNo As String

                    ' Numbers shorter than 16 characters get the configured CardBin in front, so a
                    ' CardBin of "1234" and an entry of "567890" produce "1234567890". Longer
                    ' entries are sent as typed.
                    If frmMain.NewSmartInCard.CardBin <> "" And txtIncardNo.Text.Length() < 16 Then
                        newMemNo = frmMain.NewSmartInCard.CardBin + txtIncardNo.Text
                    Else
                        newMemNo = txtIncardNo.Text
                    End If

                    sResult = oSmartIncardManager.CheckBalance(newMemNo, "", "2", 1)

                    If sResult <> "" Then
                        Dim dsResult As New DataSet
                        Dim stream As New IO.StringReader(sResult)

                        ' The reply is XML read into a new DataSet, and only the first row of its
                        ' first table is used.
                        dsResult.ReadXml(stream)

                        ' Only a COMPLETE status fills the card labels. Any other status clears
                        ' them and hands the raw reply to frmIncardProcess to display.
                        If dsResult.Tables(0).Rows(0).Item("Status") = "COMPLETE" Then
                            lblIncardMemberNo.Text = newMemNo
                            lblIncardName.Text = dsResult.Tables(0).Rows(0).Item("Name")
                            lblIncardPoint.Text = dsResult.Tables(0).Rows(0).Item("Balance")
                            lblIncardAmount.Text = dsResult.Tables(0).Rows(0).Item("Amount")
                            lblIncardCredit.Text = dsResult.Tables(0).Rows(0).Item("CreditBalance")
                            lblIncardExpiryDate.Text = dsResult.Tables(0).Rows(0).Item("Expiry")
                        Else
                            lblIncardMemberNo.Text = ""
                            lblIncardName.Text = ""
                            lblIncardPoint.Text = ""
                            lblIncardAmount.Text = ""
                            lblIncardCredit.Text = ""
                            lblIncardExpiryDate.Text = ""

                            frmIncardProcess.Show()
                            frmIncardProcess.lblfunction.Text = "Check Point Balance"
                            frmIncardProcess.ProcessResult(sResult)
                            Application.DoEvents()
                        End If

                    End If
                Else
                    ' A failed login clears the labels without any message.
                    lblIncardMemberNo.Text = ""
                    lblIncardName.Text = ""
                    lblIncardPoint.Text = ""
                    lblIncardAmount.Text = ""
                    lblIncardCredit.Text = ""
                    lblIncardExpiryDate.Text = ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The stock lookup is filled only once per form. The flag is set after Fill, so a Fill that
    ''' throws leaves it False and the next popup tries again.
    ''' </summary>
    Private Sub cboSearchStock_BeforePopup(sender As Object, e As EventArgs) Handles cboSearchStock.BeforePopup
        If Not bIsFetchLookupStock Then
            Me.Cursor = Cursors.WaitCursor
            LookupStockTableAdapter.Fill(LookUpDataSet.LookupStock)
            Me.Cursor = Cursors.Default
            bIsFetchLookupStock = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same track-1 trim as the Enter key in the card box before running the check.
    ''' </summary>
    Private Sub btnIncardCheck_Click(sender As Object, e As EventArgs) Handles btnIncardCheck.Click
        If txtIncardNo.Text <> "" Then
            If txtIncardNo.Text.Substring(0, 1) = "%" Then  'Add track 1 checking
                If txtIncardNo.Text.Length > 30 Then
                    txtIncardNo.Text = txtIncardNo.Text.Substring(12, 16)
                End If
            End If
        End If
        CheckInCardBalance()
    End Sub

    Private Sub btnMemberCheck_Click(sender As Object, e As EventArgs) Handles btnMemberCheck.Click
        ' Staff codes are checked before the member lookup. GetMember runs only when neither
        ' matches.
        If txtMemberNo.Text = DefaultSetting.sKioskMain Then
            ' The main code returns to the login form and disposes this kiosk form. The exit code
            ' calls the login form's shutdown handler directly.
            frmLogin.Show()
            Me.Dispose()
            Exit Sub
        ElseIf txtMemberNo.Text = DefaultSetting.sKioskExit Then
            frmLogin.btnShutDown_Click(frmLogin, e)
            Exit Sub
        End If
        ' Any other text, including an empty box, goes to the member lookup as typed.
        GetMember(txtMemberNo.Text)
    End Sub

End Class
