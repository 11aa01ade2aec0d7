' Fills the modifier-group and modifier touch buttons one page at a time, and stamps document
' numbers onto the current order and its detail rows. SetModifierMenu lays rows of dtModifierGroup
' onto nine group buttons. SetModifierItem lays the modifiers of the group named in lblModGroup
' onto 36 item buttons. SetDocumentNo and SetDocumentNoStaff take the current row of their binding
' source and draw new numbers from GetLastDocNo when the status is blank or iType is 1. They copy
' the number onto in-memory child rows, move server rows through ExecSQL, and persist with
' SaveRecord. Both share the form fields sHoldDocNo and sLastDocNo and the table text in Label33.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one page of modifier groups on btnModGrp1 to btnModGrp9, using the page number typed
    ''' in btnModGroupNUmber, and records in sModGrpBtn the button whose code matches sStkModItem.
    ''' </summary>
    Private Sub SetModifierMenu()
        Dim i As Integer
        Dim iStart As Integer
        Dim dr As DataRow
        Try


            ' Text is blanked first so that buttons past the last group on a short page show
            ' nothing.
            btnModGrp1.Text = ""
            btnModGrp2.Text = ""
            btnModGrp3.Text = ""
            btnModGrp4.Text = ""
            btnModGrp5.Text = ""
            btnModGrp6.Text = ""
            btnModGrp7.Text = ""
            btnModGrp8.Text = ""
            btnModGrp9.Text = ""

            ' With no groups, every button stays blank and sModGrpBtn is left untouched.
            If dtModifierGroup.Rows.Count > 0 Then
                ' Page n starts at row offset (n - 1) * 9. A page outside 1 to 5 leaves iStart at
                ' its default 0, so page 1 is shown. Non-numeric text makes CInt throw, which the
                ' Catch below reports.
                Select Case CInt(btnModGroupNUmber.Text)
                    Case 1
                        iStart = 0
                    Case 2
                        iStart = 9
                    Case 3
                        iStart = 18
                    Case 4
                        iStart = 27
                    Case 5
                        iStart = 36
                End Select


                ' i is the 1-based position of each row in the table. The loop runs over every
                ' row, not only the rows on the shown page.
                For Each dr In dtModifierGroup.Rows
                    i = i + 1
                    ' i - iStart maps a row to a button slot. On page 2, iStart is 9, so row 10
                    ' lands on btnModGrp1 and row 18 on btnModGrp9. Rows 1 to 9 give 0 or less and
                    ' rows from 19 give more than 9, so they match no case and are skipped.
                    Select Case i - iStart
                        Case 1
                            btnModGrp1.Text = dr.Item("Code").ToString
                            ' Tag carries the group's Printer value alongside the visible code.
                            btnModGrp1.Tag = dr.Item("Printer").ToString
                            ' If the matching group is not on the shown page, sModGrpBtn keeps
                            ' whatever button it held before.
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp1
                            End If
                        Case 2
                            btnModGrp2.Text = dr.Item("Code").ToString
                            btnModGrp2.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp2
                            End If
                        Case 3
                            btnModGrp3.Text = dr.Item("Code").ToString
                            btnModGrp3.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp3
                            End If
                        Case 4
                            btnModGrp4.Text = dr.Item("Code").ToString
                            btnModGrp4.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp4
                            End If
                        Case 5
                            btnModGrp5.Text = dr.Item("Code").ToString
                            btnModGrp5.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp5
                            End If
                        Case 6
                            btnModGrp6.Text = dr.Item("Code").ToString
                            btnModGrp6.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp6
                            End If
                        Case 7
                            btnModGrp7.Text = dr.Item("Code").ToString
                            btnModGrp7.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp7
                            End If
                        Case 8
                            btnModGrp8.Text = dr.Item("Code").ToString
                            btnModGrp8.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp8
                            End If
                        Case 9
                            btnModGrp9.Text = dr.Item("Code").ToString
                            btnModGrp9.Tag = dr.Item("Printer").ToString
                            If sStkModItem = dr.Item("Code").ToString Then
                                sModGrpBtn = btnModGrp9
                            End If
                    End Select
                Next
            End If
        Catch ex As Exception
            ' Any failure, including a bad page number or a missing Code or Printer column, is
            ' routed to CatchError with code 50015.
            CatchError(50015, "Error Setting Modifier Menu", ex.Message)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Shows one page of modifiers for the group named in lblModGroup on btnMod1 to btnMod36, using
    ''' the page number in lblModPage. Text shows the modifier and Tag holds its barcode.
    ''' </summary>
    Private Sub SetModifierItem()
        Dim i As Integer
        Dim iStart As Integer
        Dim dr As DataRow

        Try
            ' Both Text and Tag are cleared, so an empty button carries no stale barcode from an
            ' earlier page or group.
            btnMod1.Text = ""
            btnMod2.Text = ""
            btnMod3.Text = ""
            btnMod4.Text = ""
            btnMod5.Text = ""
            btnMod6.Text = ""
            btnMod7.Text = ""
            btnMod8.Text = ""
            btnMod9.Text = ""
            btnMod10.Text = ""
            btnMod11.Text = ""
            btnMod12.Text = ""
            btnMod13.Text = ""
            btnMod14.Text = ""
            btnMod15.Text = ""
            btnMod16.Text = ""
            btnMod17.Text = ""
            btnMod18.Text = ""
            btnMod19.Text = ""
            btnMod20.Text = ""
            btnMod21.Text = ""
            btnMod22.Text = ""
            btnMod23.Text = ""
            btnMod24.Text = ""
            btnMod25.Text = ""
            btnMod26.Text = ""
            btnMod27.Text = ""
            btnMod28.Text = ""
            btnMod29.Text = ""
            btnMod30.Text = ""
            btnMod31.Text = ""
            btnMod32.Text = ""
            btnMod33.Text = ""
            btnMod34.Text = ""
            btnMod35.Text = ""
            btnMod36.Text = ""

            btnMod1.Tag = ""
            btnMod2.Tag = ""
            btnMod3.Tag = ""
            btnMod4.Tag = ""
            btnMod5.Tag = ""
            btnMod6.Tag = ""
            btnMod7.Tag = ""
            btnMod8.Tag = ""
            btnMod9.Tag = ""
            btnMod10.Tag = ""
            btnMod11.Tag = ""
            btnMod12.Tag = ""
            btnMod13.Tag = ""
            btnMod14.Tag = ""
            btnMod15.Tag = ""
            btnMod16.Tag = ""
            btnMod17.Tag = ""
            btnMod18.Tag = ""
            btnMod19.Tag = ""
            btnMod20.Tag = ""
            btnMod21.Tag = ""
            btnMod22.Tag = ""
            btnMod23.Tag = ""
            btnMod24.Tag = ""
            btnMod25.Tag = ""
            btnMod26.Tag = ""
            btnMod27.Tag = ""
            btnMod28.Tag = ""
            btnMod29.Tag = ""
            btnMod30.Tag = ""
            btnMod31.Tag = ""
            btnMod32.Tag = ""
            btnMod33.Tag = ""
            btnMod34.Tag = ""
            btnMod35.Tag = ""
            btnMod36.Tag = ""


            Dim drFound() As DataRow


            ' stQuotedStr wraps the group name so it can be used as a string literal in the
            ' DataTable filter expression.
            drFound = dtModifier.Select("ModifierGroup = " & stQuotedStr(lblModGroup.Text))
            ' If the group has no modifiers, all 36 buttons stay empty.
            If drFound.Length > 0 Then
                ' Each page holds 36 modifiers, so page n starts after (n - 1) * 36 rows. Only
                ' pages 1 to 3 have offsets, so at most 108 modifiers of a group can be reached.
                ' Any other page number leaves iStart at 0.
                Select Case CInt(lblModPage.Text)
                    Case 1
                        iStart = 0
                    Case 2
                        iStart = 36
                    Case 3
                        iStart = 72
                End Select


                ' i counts the filtered rows from 1 in the order Select returned them.
                For Each dr In drFound
                    i = i + 1
                    ' On page 3, iStart is 72, so filtered row 73 fills btnMod1 and row 108 fills
                    ' btnMod36. Rows outside that range fall outside 1 to 36 and match no case.
                    Select Case i - iStart
                        Case 1
                            btnMod1.Text = dr.Item("Modifier").ToString
                            btnMod1.Tag = dr.Item("Barcode").ToString
                        Case 2
                            btnMod2.Text = dr.Item("Modifier").ToString
                            btnMod2.Tag = dr.Item("Barcode").ToString
                        Case 3
                            btnMod3.Text = dr.Item("Modifier").ToString
                            btnMod3.Tag = dr.Item("Barcode").ToString
                        Case 4
                            btnMod4.Text = dr.Item("Modifier").ToString
                            btnMod4.Tag = dr.Item("Barcode").ToString
                        Case 5
                            btnMod5.Text = dr.Item("Modifier").ToString
                            btnMod5.Tag = dr.Item("Barcode").ToString
                        Case 6
                            btnMod6.Text = dr.Item("Modifier").ToString
                            btnMod6.Tag = dr.Item("Barcode").ToString
                        Case 7
                            btnMod7.Text = dr.Item("Modifier").ToString
                            btnMod7.Tag = dr.Item("Barcode").ToString
                        Case 8
                            btnMod8.Text = dr.Item("Modifier").ToString
                            btnMod8.Tag = dr.Item("Barcode").ToString
                        Case 9
                            btnMod9.Text = dr.Item("Modifier").ToString
                            btnMod9.Tag = dr.Item("Barcode").ToString
                        Case 10
                            btnMod10.Text = dr.Item("Modifier").ToString
                            btnMod10.Tag = dr.Item("Barcode").ToString
                        Case 11
                            btnMod11.Text = dr.Item("Modifier").ToString
                            btnMod11.Tag = dr.Item("Barcode").ToString
                        Case 12
                            btnMod12.Text = dr.Item("Modifier").ToString
                            btnMod12.Tag = dr.Item("Barcode").ToString
                        Case 13
                            btnMod13.Text = dr.Item("Modifier").ToString
                            btnMod13.Tag = dr.Item("Barcode").ToString
                        Case 14
                            btnMod14.Text = dr.Item("Modifier").ToString
                            btnMod14.Tag = dr.Item("Barcode").ToString
                        Case 15
                            btnMod15.Text = dr.Item("Modifier").ToString
                            btnMod15.Tag = dr.Item("Barcode").ToString
                        Case 16
                            btnMod16.Text = dr.Item("Modifier").ToString
                            btnMod16.Tag = dr.Item("Barcode").ToString
                        Case 17
                            btnMod17.Text = dr.Item("Modifier").ToString
                            btnMod17.Tag = dr.Item("Barcode").ToString
                        Case 18
                            btnMod18.Text = dr.Item("Modifier").ToString
                            btnMod18.Tag = dr.Item("Barcode").ToString
                        Case 19
                            btnMod19.Text = dr.Item("Modifier").ToString
                            btnMod19.Tag = dr.Item("Barcode").ToString
                        Case 20
                            btnMod20.Text = dr.Item("Modifier").ToString
                            btnMod20.Tag = dr.Item("Barcode").ToString
                        Case 21
                            btnMod21.Text = dr.Item("Modifier").ToString
                            btnMod21.Tag = dr.Item("Barcode").ToString
                        Case 22
                            btnMod22.Text = dr.Item("Modifier").ToString
                            btnMod22.Tag = dr.Item("Barcode").ToString
                        Case 23
                            btnMod23.Text = dr.Item("Modifier").ToString
                            btnMod23.Tag = dr.Item("Barcode").ToString
                        Case 24
                            btnMod24.Text = dr.Item("Modifier").ToString
                            btnMod24.Tag = dr.Item("Barcode").ToString
                        Case 25
                            btnMod25.Text = dr.Item("Modifier").ToString
                            btnMod25.Tag = dr.Item("Barcode").ToString
                        Case 26
                            btnMod26.Text = dr.Item("Modifier").ToString
                            btnMod26.Tag = dr.Item("Barcode").ToString
                        Case 27
                            btnMod27.Text = dr.Item("Modifier").ToString
                            btnMod27.Tag = dr.Item("Barcode").ToString
                        Case 28
                            btnMod28.Text = dr.Item("Modifier").ToString
                            btnMod28.Tag = dr.Item("Barcode").ToString
                        Case 29
                            btnMod29.Text = dr.Item("Modifier").ToString
                            btnMod29.Tag = dr.Item("Barcode").ToString
                        Case 30
                            btnMod30.Text = dr.Item("Modifier").ToString
                            btnMod30.Tag = dr.Item("Barcode").ToString
                        Case 31
                            btnMod31.Text = dr.Item("Modifier").ToString
                            btnMod31.Tag = dr.Item("Barcode").ToString
                        Case 32
                            btnMod32.Text = dr.Item("Modifier").ToString
                            btnMod32.Tag = dr.Item("Barcode").ToString
                        Case 33
                            btnMod33.Text = dr.Item("Modifier").ToString
                            btnMod33.Tag = dr.Item("Barcode").ToString
                        Case 34
                            btnMod34.Text = dr.Item("Modifier").ToString
                            btnMod34.Tag = dr.Item("Barcode").ToString
                        Case 35
                            btnMod35.Text = dr.Item("Modifier").ToString
                            btnMod35.Tag = dr.Item("Barcode").ToString
                        Case 36
                            btnMod36.Text = dr.Item("Modifier").ToString
                            btnMod36.Tag = dr.Item("Barcode").ToString
                    End Select
                Next
            End If
        Catch ex As Exception
            ' Errors here use the same code 50015 as SetModifierMenu, with a different message.
            CatchError(50015, "Error Setting Category Menu", ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Assigns the order in BSAccsm its document number. A blank status gets a first number and is
    ''' saved. A numbered order with iType 0 is saved as it is. With iType 1, a further number is
    ''' drawn, the previous one is kept in ReceiptNo, and both local and server rows are moved to
    ''' it.
    ''' </summary>
    Public Sub SetDocumentNo(ByVal sDocType As String, ByVal iType As Integer)
        Try
            Dim drDoc As DataRow
            Dim sOldDoc As String
            Dim dr2() As DataRow
            Dim dr As DataRow
            ' The cast needs BSAccsm to be positioned on a DataRowView. If it is not, the
            ' exception goes to the Catch.
            drDoc = CType(BSAccsm.Current, DataRowView).Row

            ' sHoldDocNo holds the number the order had on entry. It is later the key used to find
            ' server rows to renumber.
            sHoldDocNo = drDoc.Item("DocumentNo").ToString
            ' This runs on every call, before any numbering. Lines that have no table yet take the
            ' table shown in Label33.
            dr2 = FNBDataSet.Tables("AcCSD").Select("TableNo Is Null")
            For Each dr In dr2
                dr.BeginEdit()
                dr.Item("TableNo") = Label33.Text
                dr.EndEdit()
            Next

            ' A blank status marks an order that has not yet been numbered. It gets a number from
            ' GetLastDocNo and status O, so a later call goes to the Else branch.
            If drDoc.Item("Status").ToString = "" Then

                ' sOldDoc keeps the pre-assignment number so that the server payment log written
                ' under it can be moved below.
                sOldDoc = drDoc.Item("DocumentNo")
                sLastDocNo = GetLastDocNo(DefaultSetting.sTerminal, sDocType)
                ' sHoldDocNo is switched to the new number. If iType is 1, the block below then
                ' treats this freshly saved number as the one to carry into ReceiptNo and to move
                ' server rows from.
                sHoldDocNo = sLastDocNo
                drDoc.BeginEdit()
                drDoc.Item("DocumentNo") = sLastDocNo
                drDoc.Item("Status") = "O"
                drDoc.EndEdit()

                ' Only detail rows that already carry a document number are restamped. Rows with
                ' an empty number are left alone.
                dr2 = FNBDataSet.Tables("AcCSD").Select("DocumentNo <> '' ")
                For Each dr In dr2
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    ' This catches lines whose TableNo is an empty string, which the earlier
                    ' "TableNo Is Null" pass does not match.
                    If dr.Item("TableNo").ToString = "" Then
                        dr.Item("TableNo") = Label33.Text
                    End If

                    dr.EndEdit()
                Next
                Dim drStkRemarkPayment As DataRow()
                ' Stock remarks, serials and promotion types follow the same rule as AcCSD, so
                ' every child row shares the header's new number.
                drStkRemarkPayment = FNBDataSet.Tables("AcCSDStockRemark").Select("DocumentNo <> '' ")
                For Each dr In drStkRemarkPayment
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next
                Dim drSerialPayment As DataRow()
                drSerialPayment = FNBDataSet.Tables("AcCSDSerial").Select("DocumentNo <> '' ")
                For Each dr In drSerialPayment
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next
                Dim drAcCSDPromotionType As DataRow()
                drAcCSDPromotionType = FNBDataSet.Tables("AcCSDPromotionType").Select("DocumentNo <> '' ")
                For Each dr In drAcCSDPromotionType
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next

                ' The payment log lives on the server under the old number. It is moved before
                ' SaveRecord writes the order under the new one.
                ExecSQL(String.Format("Update AcCSMPaymentLog Set DocumentNo = {0} Where DocumentNo={1}", stQuotedStr(sLastDocNo), stQuotedStr(sOldDoc)))
                ' SaveRecord gets True as its second argument only on this first-numbering path.
                ' The existing-number path below passes False.
                SaveRecord("RN", True, False)


            Else
                ' For a numbered order, only iType 0 saves here. iType 1 skips this save and goes
                ' straight to renumbering below.
                If iType = 0 Then
                    ' sLastDocNo is set to the existing number so that SaveRecord and later code
                    ' see the order's current number.
                    sLastDocNo = drDoc.Item("DocumentNo")
                    SaveRecord("RN", False, False)


                End If
            End If


            ' This runs after either branch above. Example: a blank-status order gets number A and
            ' is saved. iType 1 then draws number B, sets DocumentNo to B and ReceiptNo to A, and
            ' moves server rows from A to B.
            If iType = 1 Then
                sLastDocNo = GetLastDocNo(DefaultSetting.sTerminal, sDocType)
                drDoc.BeginEdit()
                drDoc.Item("DocumentNo") = sLastDocNo
                drDoc.Item("ReceiptNo") = sHoldDocNo
                drDoc.EndEdit()
                ' Unlike the first-numbering pass, this restamp leaves TableNo as it is.
                dr2 = FNBDataSet.Tables("AcCSD").Select("DocumentNo <> '' ")
                For Each dr In dr2
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next
                Dim drAcCSDPromotionType As DataRow()
                ' The typed table properties are used here, where the branch above used the Tables
                ' lookup by name.
                drAcCSDPromotionType = FNBDataSet.AcCSDPromotionType.Select("DocumentNo <> ''")
                For Each dr In drAcCSDPromotionType
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next
                Dim drAcCSDStockRemark As DataRow()
                drAcCSDStockRemark = FNBDataSet.AcCSDStockRemark.Select("DocumentNo<>''")
                For Each dr In drAcCSDStockRemark
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next
                Dim drAcCSDSerial() As DataRow
                drAcCSDSerial = FNBDataSet.AcCSDSerial.Select("DocumentNo<>''")
                For Each dr In drAcCSDSerial
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next
                Dim drAcPromotionTransaction As DataRow()
                ' Promotion transactions and item bonus point plans are restamped only on this
                ' path, not when the first number is assigned.
                drAcPromotionTransaction = FNBDataSet.AcPromotionTransaction.Select("DocumentNo <> ''")
                For Each dr In drAcPromotionTransaction
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next

                Dim drAcCSDItemBonusPointPlan As DataRow()
                drAcCSDItemBonusPointPlan = FNBDataSet.AcCSDItemBonusPointPlan.Select("DocumentNo <> ''")
                For Each dr In drAcCSDItemBonusPointPlan
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next

                ' Six server tables keyed by document number are moved from sHoldDocNo to the new
                ' number, each with its own ExecSQL call.
                ExecSQL(String.Format("Update AcCSMPaymentLog Set DocumentNo = {0} Where DocumentNo={1}", stQuotedStr(sLastDocNo), stQuotedStr(sHoldDocNo)))
                ExecSQL(String.Format("Update AcCSMPaymentSettle Set DocumentNo = {0} Where DocumentNo={1}", stQuotedStr(sLastDocNo), stQuotedStr(sHoldDocNo)))
                ExecSQL(String.Format("Update AcAuditTrack Set DocumentNo = {0} Where DocumentNo={1}", stQuotedStr(sLastDocNo), stQuotedStr(sHoldDocNo)))
                ExecSQL(String.Format("Update SysLogCreditCardTerminal Set DocumentNo = {0} Where DocumentNo={1}", stQuotedStr(sLastDocNo), stQuotedStr(sHoldDocNo)))
                ExecSQL(String.Format("Update SysLogCreditCardTerminalFieldData Set DocumentNo = {0} Where DocumentNo={1}", stQuotedStr(sLastDocNo), stQuotedStr(sHoldDocNo)))
                ExecSQL(String.Format("Update SysLogINCardAPI Set DocumentNo = {0} Where DocumentNo={1}", stQuotedStr(sLastDocNo), stQuotedStr(sHoldDocNo)))
            End If
        Catch ex As Exception
            ' Errors in either numbering path are reported with code 50017.
            CatchError(50017, "Error Setting Document No", ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Staff-meal counterpart of SetDocumentNo. It reads the order from BSAccsMStaffMeal and
    ''' restamps only AcCSD locally. It moves only the audit trail on the server and writes no
    ''' ReceiptNo.
    ''' </summary>
    Public Sub SetDocumentNoStaff(ByVal sDocType As String, ByVal iType As Integer)
        Try
            Dim drDoc As DataRow
            Dim dr2() As DataRow
            Dim dr As DataRow
            drDoc = CType(BSAccsMStaffMeal.Current, DataRowView).Row

            ' sHoldDocNo is the number on entry. With iType 1, it is the key for the audit-trail
            ' update at the end.
            sHoldDocNo = drDoc.Item("DocumentNo").ToString
            ' As in SetDocumentNo, lines with no table take Label33's text before any numbering.
            dr2 = FNBDataSet.Tables("AcCSD").Select("TableNo Is Null")
            For Each dr In dr2
                dr.BeginEdit()
                dr.Item("TableNo") = Label33.Text
                dr.EndEdit()
            Next

            ' A blank status means the staff-meal order has no number yet. It is numbered and
            ' marked O.
            If drDoc.Item("Status").ToString = "" Then

                sLastDocNo = GetLastDocNo(DefaultSetting.sTerminal, sDocType)
                ' Updating sHoldDocNo here means a following iType 1 step moves the audit trail
                ' from this new number.
                sHoldDocNo = sLastDocNo
                drDoc.BeginEdit()
                drDoc.Item("DocumentNo") = sLastDocNo
                drDoc.Item("Status") = "O"
                drDoc.EndEdit()

                ' Only AcCSD rows with a document number are restamped, and empty TableNo values
                ' are filled from Label33.
                dr2 = FNBDataSet.Tables("AcCSD").Select("DocumentNo <> '' ")
                For Each dr In dr2
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    If dr.Item("TableNo").ToString = "" Then
                        dr.Item("TableNo") = Label33.Text
                    End If

                    dr.EndEdit()
                Next

                ' No server tables are moved on this path, unlike SetDocumentNo's payment-log
                ' update.
                SaveRecord("RN", True, False)


            Else
                ' Unlike SetDocumentNo, sLastDocNo is not reset to the order's number before this
                ' save, so it keeps whatever value it last held.
                If iType = 0 Then

                    SaveRecord("RN", False, False)


                End If
            End If


            ' A second number is drawn and placed on the header and its AcCSD rows. The previous
            ' number is not kept in ReceiptNo.
            If iType = 1 Then
                sLastDocNo = GetLastDocNo(DefaultSetting.sTerminal, sDocType)
                drDoc.BeginEdit()
                drDoc.Item("DocumentNo") = sLastDocNo
                drDoc.EndEdit()
                dr2 = FNBDataSet.Tables("AcCSD").Select("DocumentNo <> '' ")
                For Each dr In dr2
                    dr.BeginEdit()
                    dr.Item("DocumentNo") = sLastDocNo
                    dr.EndEdit()
                Next
                ' The audit trail is the only server table moved here, from sHoldDocNo to the new
                ' number.
                ExecSQL("Update AcAuditTrack Set DocumentNo = " & stQuotedStr(sLastDocNo) & " Where DocumentNo=" & stQuotedStr(sHoldDocNo))


            End If
        Catch ex As Exception
            ' Shares error code 50017 with SetDocumentNo.
            CatchError(50017, "Error Setting Document No", ex.Message)
        Finally

        End Try
    End Sub
End Class
