' Builds the deposit payment-method buttons on pnlPaymentTypeDeposit from active AcPayment rows
' enabled for deposits, optionally narrowed by a description filter. Cash methods are queried and
' laid out first in a four-column grid. The grid is then closed to a fresh row, and when no filter
' is given the scPaymentDeposit divider is placed below the cash buttons. Non-cash methods follow
' with an extra 25-pixel offset. Both passes share the Row and Col cursors, the cs counter and the
' PaymentTypeBtn array, and every button is wired to PaymentTypeButtonClick; buttons are disabled
' by comparing their fixed value with lblTotal and by frmMain.bIsRefundDeposit.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running count of buttons created, raised once per row in both passes and used for the button
    ''' name and its PaymentTypeBtn slot (cs - 1). This method never resets it, so a repeated load
    ''' continues the numbering from where the last one stopped.
    ''' </summary>
    Dim cs As Integer

    ''' <summary>
    ''' An empty sFilter loads every eligible method. Otherwise only rows whose AcPaymentDesc
    ''' contains sFilter anywhere are loaded, through LIKE with % on both sides, and the divider is
    ''' neither re-added nor repositioned.
    ''' </summary>
    Private Sub LoadDepositPaymentTypeButton(ByVal sFilter As String)
        ' Four buttons per row; Row and Col are 1-based grid cursors carried from the cash pass
        ' into the non-cash pass.
        Dim NumCol As Integer = 4
        Dim Row As Integer = 1
        Dim Col As Integer = 1
        ClearPaymentTypeButtons(pnlPaymentTypeDeposit)
        Dim dtPayment As New DataTable

        'PaymentType
        If sFilter = "" Then
            dtPayment = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType='CASH' and IsEnableDeposit = 'Y' Order By DisplaySeq, AcPaymentCode")
        Else
            dtPayment = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType='CASH' and IsEnableDeposit = 'Y' and AcPaymentDesc like " & stQuotedStr("%" & sFilter & "%") & "  Order By DisplaySeq, AcPaymentCode")
        End If

        If dtPayment.Rows.Count = 0 Then
            ' With no cash rows the divider is hidden, and in filtered mode this is the only place
            ' its visibility is set.
            scPaymentDeposit.Visible = False
        Else
            For Each dr As DataRow In dtPayment.Rows
                If dr.RowState = DataRowState.Deleted Then Continue For
                cs += 1
                ' Resizes the array to cs + 1 slots; the new button is stored at index cs - 1.
                ReDim PaymentTypeBtn(cs)
                PaymentTypeBtn(cs - 1) = New PaymentTypeButton
                With PaymentTypeBtn(cs - 1)
                    .Name = "PayTypeBtn" & cs
                    .Text = dr("DisplayButtonText")
                    .DisplayText = dr("DisplayButtonText")
                    .PaymentType = dr("PaymentType")
                    .PaymentCode = dr("AcPaymentCode")
                    .PaymentValue = dr("PaymentValue")
                    .IsForceBankName = dr("IsForceBankName")
                    .IsForceCardNo = dr("IsForceCardNo")
                    .IsForceApprovalCode = dr("IsForceApprovalCode")
                    .IsForceCheckUniqueCardNo = dr("IsForceCheckUniqueCardNo").ToString
                    .Height = 55
                    .Width = 97
                    .Appearance.TextOptions.WordWrap = WordWrap.Wrap
                    .ButtonStyle = BorderStyles.Simple
                    .IsAllowExceedValue = dr("IsAllowExceedValue")
                    .IsEnableDeposit = "Y"
                    ' A stored image replaces the caption: the text is cleared so only the
                    ' stretched image shows. The MemoryStream stays open because Image.FromStream
                    ' needs its stream for the lifetime of the image.
                    If Not IsDBNull(dr("DisplayButtonImage")) Then
                        .DisplayImage = dr("DisplayButtonImage")
                        Dim MSpayImage As System.IO.MemoryStream
                        MSpayImage = New System.IO.MemoryStream(.DisplayImage)
                        Dim PayImage As Image
                        PayImage = Image.FromStream(MSpayImage)

                        .Text = String.Empty
                        .Appearance.BackColor = Color.Transparent
                        .Appearance.Options.UseImage = True
                        .BackgroundImage = PayImage
                        .BackgroundImageLayout = ImageLayout.Stretch

                    Else
                        .Appearance.TextOptions.WordWrap = WordWrap.Wrap
                        .Appearance.BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))

                    End If
                    ' Hidden buttons still advance Col and Row, so they leave an empty slot in the
                    ' grid.
                    .Visible = dr("Visible").Equals("Y")
                    .BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))
                    .Font = New Font("Arial", 11, FontStyle.Bold)
                    .ForeColor = Color.Black
                    ' Column 1 starts at X 19, and each later column adds Width + 16 = 113 plus a
                    ' 16 offset, giving 129, 242 and 355. Y is (Row - 1) * 65 + 10, so row 1 sits
                    ' at 10 and row 2 at 75.
                    .Location = New Point(((Col - 1) * (.Width + 16)) + If(Col - 1 = 0, 19, 16), (Row - 1) * (.Height + 10) + 10)
                    .ShortCutKey = dr("POSShortCutKey").ToString
                    .ToolTipIconType = ToolTipIconType.Information
                    .ToolTipTitle = "Detail"
                    .ToolTip = "Payment Code: " & dr("AcPaymentCode") & vbNewLine & _
                        "Payment Type: " & dr("PaymentType") & vbNewLine & _
                        "Payment Value: " & dr("PaymentValue") & vbNewLine & _
                        "Shortcut Key: " & dr("POSShortCutKey").ToString
                    ' A fixed-value cash button (non-zero PaymentValue) is disabled when its value
                    ' is below the total's magnitude. A value of 50 against a total of 120 or -120
                    ' disables it. A value of 0 stays enabled. lblTotal.Text must parse as a
                    ' Decimal or CDec throws.
                    If .PaymentValue < Math.Abs(CDec(lblTotal.Text)) And .PaymentValue <> 0 And .PaymentType = "CASH" Then .Enabled = False
                    ' In refund-deposit mode every button with a non-zero PaymentValue is
                    ' disabled, leaving only zero-value methods usable.
                    If frmMain.bIsRefundDeposit Then
                        If .PaymentValue <> 0 Then .Enabled = False
                    End If
                End With

                AddHandler PaymentTypeBtn(cs - 1).Click, AddressOf PaymentTypeButtonClick
                pnlPaymentTypeDeposit.Controls.AddRange(New Control() {PaymentTypeBtn(cs - 1)})
                ' After the fourth button in a row, Col Mod 4 = 0, so the cursor wraps to column 1
                ' of the next row.
                If Col Mod NumCol = 0 Then
                    Col = 1
                    Row += 1
                Else
                    Col += 1
                End If
            Next
        End If

        ' A partly filled cash row is closed so later content starts on the next row.
        If Col <> 1 Then
            Col = 1
            Row += 1
        End If

        If sFilter = "" Then
            pnlPaymentTypeDeposit.Controls.AddRange(New Control() {scPaymentDeposit})
            scPaymentDeposit.Visible = dtPayment.Rows.Count > 0
            ' The divider top uses the same 65-pixel row pitch as the buttons. For example, 5 cash
            ' buttons leave Row 2, Col 2; closing the row gives Row 3, so the divider sits at 140
            ' and the first non-cash button at 165.
            scPaymentDeposit.Top = ((Row - 1) * (65)) + 10
        End If

        'NonCashPaymentType
        If sFilter = "" Then
            dtPayment = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType<>'CASH' and IsEnableDeposit = 'Y' Order By DisplaySeq, AcPaymentCode")
        Else
            dtPayment = OpenSql("Select * From AcPayment Where Active='Y' and PaymentType<>'CASH' and IsEnableDeposit = 'Y' and AcPaymentDesc like " & stQuotedStr("%" & sFilter & "%") & "  Order By DisplaySeq, AcPaymentCode")
        End If

        ' When no non-cash method matches, nothing is added and the cursors are left as the cash
        ' pass closed them.
        If dtPayment.Rows.Count = 0 Then
        Else

            For Each dr As DataRow In dtPayment.Rows
                If dr.RowState = DataRowState.Deleted Then Continue For
                cs += 1
                ReDim PaymentTypeBtn(cs)
                PaymentTypeBtn(cs - 1) = New PaymentTypeButton
                With PaymentTypeBtn(cs - 1)
                    .Name = "PayTypeBtn" & cs
                    .Text = dr("DisplayButtonText")
                    .DisplayText = dr("DisplayButtonText")
                    .PaymentType = dr("PaymentType")
                    .PaymentCode = dr("AcPaymentCode")
                    .PaymentValue = dr("PaymentValue")
                    .IsForceBankName = dr("IsForceBankName")
                    .IsForceCardNo = dr("IsForceCardNo")
                    .IsForceApprovalCode = dr("IsForceApprovalCode")
                    .IsForceCheckUniqueCardNo = dr("IsForceCheckUniqueCardNo").ToString
                    .Height = 55
                    .Width = 97
                    .ButtonStyle = BorderStyles.Simple
                    .IsAllowExceedValue = dr("IsAllowExceedValue")
                    .IsEnableDeposit = "Y"
                    If Not IsDBNull(dr("DisplayButtonImage")) Then
                        .DisplayImage = dr("DisplayButtonImage")
                        Dim MSpayImage As System.IO.MemoryStream
                        MSpayImage = New System.IO.MemoryStream(.DisplayImage)
                        Dim PayImage As Image
                        PayImage = Image.FromStream(MSpayImage)

                        .Text = String.Empty
                        .Appearance.BackColor = Color.Transparent
                        .Appearance.Options.UseImage = True
                        .BackgroundImage = PayImage
                        .BackgroundImageLayout = ImageLayout.Stretch

                    Else
                        .Appearance.TextOptions.WordWrap = WordWrap.Wrap
                        .Appearance.BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))
                    End If
                    .Visible = dr("Visible").Equals("Y")
                    .BackColor = Color.FromArgb(dr("DisplayButtonBgColor"))
                    .Font = New Font("Arial", 11, FontStyle.Bold)
                    .ForeColor = Color.Black
                    ' Uses the same grid formula as the cash pass but with a base of 35 instead of
                    ' 10, leaving 25 pixels below the divider's row position.
                    .Location = New Point(((Col - 1) * (.Width + 16)) + If(Col - 1 = 0, 19, 16), (Row - 1) * (.Height + 10) + 35) ' Row 35
                    .ShortCutKey = dr("POSShortCutKey").ToString
                    .ToolTipIconType = ToolTipIconType.Information
                    .ToolTipTitle = "Detail"
                    .ToolTip = "Payment Code: " & dr("AcPaymentCode") & vbNewLine & _
                        "Payment Type: " & dr("PaymentType") & vbNewLine & _
                        "Payment Value: " & dr("PaymentValue") & vbNewLine & _
                        "Shortcut Key: " & dr("POSShortCutKey").ToString
                    If .PaymentValue < Math.Abs(CDec(lblTotal.Text)) And .PaymentValue <> 0 And .PaymentType = "CASH" Then .Enabled = False
                    If frmMain.bIsRefundDeposit Then
                        If .PaymentValue <> 0 Then .Enabled = False
                    End If
                End With


                AddHandler PaymentTypeBtn(cs - 1).Click, AddressOf PaymentTypeButtonClick
                pnlPaymentTypeDeposit.Controls.AddRange(New Control() {PaymentTypeBtn(cs - 1)})
                ' Wraps the shared cursor exactly as the cash pass does, so non-cash rows keep the
                ' four-column layout.
                If Col Mod NumCol = 0 Then
                    Col = 1
                    Row += 1
                Else
                    Col += 1
                End If
            Next

        End If
        ' Releases the DataTable returned by the non-cash query.
        dtPayment.Dispose()
    End Sub

End Class
