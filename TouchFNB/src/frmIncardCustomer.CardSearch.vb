' Looks up a loyalty card member online and attaches the result to the bill row that
' frmMain.BSAccsm currently points at. The button handler logs in through SmartIncardManager, runs
' a member search and parses the JSON reply. When exactly one card comes back, it refreshes the
' local point-expiry rows and reads vouchers from a balance check. It then refuses inactive,
' over-limit or expired cards and copies the card's data into the labels, the bill row and the
' shared frmMain.NewSmartInCard object. Any other card count opens a picker and re-runs the
' search. A missing session or an empty reply falls back to SearchLocalMember.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Globalization
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports Stimulsoft.Report.Components
Imports System.Globalization.CultureInfo

Partial Public Class frmIncardCustomer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row taken from frmMain.BSAccsm.Current is the record whose InCard columns this handler
    ''' writes; the cast runs before the Try, so Current has to be a DataRowView.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch2.Click
        ' The search goes ahead if either the text box or the card label holds text. The label is
        ' filled by an earlier successful lookup.
        If txtCardNo.Text = "" And lblCardNo.Text = "" Then
            ShowWaitDialog("Please Key in the InCard No.", True, "")
            Return

        End If
        Dim row As DataRow
        row = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' When the bill row already carries a card number and this is not the first load, the form
        ' closes without searching, so the attached card stays as it is.
        If Not row("InCardNo").ToString = "" And bIsFirstLoad = False Then
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Stamp rows from a previous lookup are dropped so they cannot be mixed into this
            ' member's stamp info.
            dtStamp.Clear()
            Dim sm As New SmartIncardManager
            Dim memberListJson As String
            ' Member detail fields are blanked before the search. Only the single-card path fills
            ' them again, so a local search or a failed lookup leaves them empty instead of
            ' holding the previous member's values.
            SelfRegPin = ""
            sEmail = ""
            sRemark = ""
            sRemark2 = ""
            sName = ""
            sMobileNo = ""
            sAddress1 = ""
            sAddress2 = ""
            sCity = ""
            sPostCode = ""
            sState = ""
            sCountry = ""
            sIDType = ""
            sIDNo = ""
            sSalutation = ""
            sLastName = ""
            frmMain.dtStampTerminalInfo.Clear()
            ' The login receives the shared card object, and the SesCode checked next is read from
            ' that object afterwards. An empty session code sends the search to SearchLocalMember.
            frmMain.dtStampTerminalInfo = sm.DoLogin(frmMain.NewSmartInCard)

            If frmMain.NewSmartInCard.SesCode <> "" Then
                ' The search type decides which argument position carries the search text: index
                ' -1 uses the first, 0 the second and any other index the third. When lblName
                ' already shows a member, the label's card number is searched instead of the text
                ' box. The re-run at the end of the multi-result branch relies on this.
                If cboSearchType.SelectedIndex = -1 Then
                    If lblName.Text <> "" Then
                        memberListJson = sm.MemberSearch(lblCardNo.Text, "", "", 0, Date.MinValue)
                    Else
                        memberListJson = sm.MemberSearch(txtCardNo.Text, "", "", 0, Date.MinValue)
                    End If
                ElseIf cboSearchType.SelectedIndex = 0 Then
                    If lblName.Text <> "" Then
                        memberListJson = sm.MemberSearch("", lblCardNo.Text, "", 0, Date.MinValue)
                    Else
                        memberListJson = sm.MemberSearch("", txtCardNo.Text, "", 0, Date.MinValue)
                    End If

                Else
                    If lblName.Text <> "" Then
                        memberListJson = sm.MemberSearch("", "", lblCardNo.Text, 0, Date.MinValue)
                    Else
                        memberListJson = sm.MemberSearch("", "", txtCardNo.Text, 0, Date.MinValue)
                    End If

                End If

                ' An empty reply is treated as no online answer and falls through to the local
                ' search further down.
                If Not memberListJson = "" Then
                    lblInCardMode.Text = "Online"
                    lblInCardMode.ForeColor = Color.Green
                    Dim memberList = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(memberListJson)
                    If memberList.Status = "COMPLETE" Then
                        ' TotalCard goes through CDec, so a non-numeric count throws and is
                        ' reported by the outer handler. A count of exactly 1 takes the
                        ' single-card path; every other count, 0 included, goes to the picker
                        ' branch.
                        If CDec(memberList.TotalCard) = 1 Then
                            dsMember.Tables(0).Clear()
                            ' cardNumber keeps the last card seen in the loop; with one card that
                            ' is the card the balance check below uses.
                            Dim cardNumber As String = String.Empty
                            For Each s In memberList.CardMember
                                Dim r As DataRow = dsMember.Tables(0).NewRow
                                cardNumber = s.CardNumber
                                r("CardNumber") = s.CardNumber
                                r("CardType") = s.CardType
                                r("Name") = s.CardCustomerName
                                r("Username") = s.Email
                                r("IDNo") = s.IDNo
                                r("Mobile") = s.Mobile
                                r("Addr1") = s.Addr1
                                r("Addr2") = s.Addr2
                                r("Status") = s.Status
                                r("DOB") = s.DOB
                                r("RegDate") = s.RegDate
                                r("RegOutletID") = s.RegOutletID
                                r("RegOutlet") = s.RegOutlet
                                r("Expiry") = s.Expiry
                                r("PtBal") = s.PtBal
                                r("PtValBal") = s.PtValBal
                                r("CreditBal") = s.CreditBal
                                r("DOBPromo") = s.DOBPromo
                                r("PackageName") = s.PackageName
                                r("CardPackageID") = s.CardPackageID
                                r("MemberLvl") = s.MemberLvl
                                r("DiscountLvl") = s.DiscountLvl
                                r("PriceLvl") = s.PriceLvl
                                r("OwnerID") = s.OwnerID
                                r("PreActiveCard") = s.PreActiveCard
                                r("SelfRegPin") = s.SelfRegPin
                                r("VoucherEn") = s.VoucherEn
                                r("ReferEn") = s.ReferEn
                                r("StampEn") = s.StampEn
                                r("ReferrerCardNo") = s.ReferrerCardNo
                                r("Remarks") = s.Remarks
                                r("Remarks2") = s.Remarks2
                                r("Poskod") = s.Poskod
                                r("City") = s.City
                                r("State") = s.State
                                r("CardPinEn") = s.CardPinEn
                                r("HomeNo") = s.HomeNo
                                r("IsOptInEReceipt") = s.EReceipt
                                r("CardExpiryEn") = s.CardExpiryEn
                                r("InCard_MXP") = s.MXP
                                r("InCard_OXP") = s.OXP
                                r("InCard_BXP") = s.BXP
                                r("Email") = s.Email
                                r("LastName") = s.LastName
                                r("Salutation") = s.Salutation
                                r("IDType") = s.IDType
                                dsMember.Tables(0).Rows.Add(r)
                                ' Besides the grid row, each pass copies per-card settings into
                                ' form fields and into frmMain.NewSmartInCard, which other code
                                ' reads after the search.
                                INCardIsDefaultEmail = s.DefaultEmail
                                frmMain.NewSmartInCard.VoucherCardPinEn = s.VoucherCardPinEn
                                frmMain.NewSmartInCard.IsUseEReceipt = s.EReceipt
                                frmMain.NewSmartInCard.PhoneNo = s.Mobile
                                frmMain.NewSmartInCard.PMRID = s.PMRID
                                frmMain.NewSmartInCard.PMRLink = s.PMRLink
                                frmMain.NewSmartInCard.CouponEnable = s.CouponEn
                                ' The PMR link label is shown only when the card reply carries a
                                ' non-empty link.
                                If frmMain.NewSmartInCard.PMRLink <> "" Then
                                    lblPMRLink.Visible = True
                                Else
                                    lblPMRLink.Visible = False
                                End If
                                IncardExpiryEnable = s.CardExpiryEn
                                ' The text box is switched to the mobile number with search type
                                ' 0, so a later search from the box sends the mobile through the
                                ' second argument position.
                                txtCardNo.Text = s.Mobile
                                cboSearchType.SelectedIndex = 0
                                ' Any stored expiry rows for this card are deleted first, so the
                                ' local table only ever holds the latest reply. This delete runs
                                ' even when the reply has no expiry date, which leaves the card
                                ' with no rows.
                                If FuncLib.OpenSql("Select * from AcINCardPointExpiry where CardID = " & stQuotedStr(s.CardNumber)).Rows.Count > 0 Then
                                    FuncLib.OpenSql("Delete From AcINCardPointExpiry where CardID = " & stQuotedStr(s.CardNumber))

                                End If
                                If s.PtExpDate <> "" Then
                                    ' The in-memory table is cleared before adding rows. Cleared
                                    ' rows are removed rather than marked deleted, so the
                                    ' adapter's Update below sends only the rows added here, as
                                    ' inserts.
                                    frmMain.FNBDataSet.AcINCardPointExpiry.Clear()
                                    Dim PointExpiryAdapter As New FNBDataSetTableAdapters.AcINCardPointExpiryTableAdapter
                                    ' The first row carries the headline expiry date and points,
                                    ' followed by one row per PointExpiry entry. For example, a
                                    ' reply with an expiry date and two PointExpiry entries
                                    ' inserts three rows for the card.
                                    Dim rowV As DataRow = frmMain.FNBDataSet.AcINCardPointExpiry.NewRow
                                    rowV.BeginEdit()
                                    rowV("CardID") = s.CardNumber
                                    rowV("PointExpDate") = s.PtExpDate
                                    rowV("PointExpiry") = s.PtExp
                                    rowV.EndEdit()
                                    frmMain.FNBDataSet.AcINCardPointExpiry.Rows.Add(rowV)

                                    For Each sE In s.PointExpiry
                                        rowV = frmMain.FNBDataSet.AcINCardPointExpiry.NewRow
                                        rowV.BeginEdit()
                                        rowV("CardID") = s.CardNumber
                                        rowV("PointExpDate") = sE.m
                                        rowV("PointExpiry") = sE.ep
                                        rowV.EndEdit()
                                        frmMain.FNBDataSet.AcINCardPointExpiry.Rows.Add(rowV)
                                    Next
                                    PointExpiryAdapter.Update(frmMain.FNBDataSet.AcINCardPointExpiry)
                                End If

                            Next
                            ' The balance check is called once, after the loop, for the last card
                            ' read.
                            Dim sCheckBalance = sm.CheckBalance(cardNumber, "", "2", 0)

                            If sCheckBalance <> "" Then
                                Dim ic = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardCheckBalance)(sCheckBalance)
                                ' In VB a string compared with Nothing treats Nothing as empty, so
                                ' both tests are the same. The tier message is copied only when it
                                ' has text, otherwise the previous value is kept.
                                If ic.Tiernotify.TierNotifyFull <> "" Or ic.Tiernotify.TierNotifyFull <> Nothing Then

                                    frmMain.NewSmartInCard.TierNotifyFull = ic.Tiernotify.TierNotifyFull

                                End If

                                Dim voucher As SmartIncardManager.INCardVoucher = ic.voucher
                                Dim vouchCount As Integer = 0
                                ' Reading the count inside its own Try means a reply without a
                                ' voucher object leaves the count at 0 instead of aborting the
                                ' whole lookup.
                                Try
                                    vouchCount = voucher.count

                                Catch ex As Exception

                                End Try
                                ' The voucher button is shown in both cases. With no vouchers it
                                ' simply reads 0.
                                If vouchCount > 0 Then
                                    btnVoucher.Text = vouchCount.ToString
                                    btnVoucher.Visible = True
                                    btnVoucher.Text = vouchCount.ToString
                                Else
                                    btnVoucher.Text = 0
                                    btnVoucher.Visible = True
                                End If
                            End If
                            ' A card that is not "Active" is refused only when PreActiveCard is
                            ' "0"; inactive cards with any other flag carry on. The cursor is
                            ' reset here because Return skips the reset after the Try.
                            If Not memberList.CardMember(0).Status = "Active" Then

                                If memberList.CardMember(0).PreActiveCard = "0" Then
                                    ShowWaitDialog("This Card Is Not Active", True, "")
                                    Me.Cursor = Cursors.Default
                                    Return
                                End If

                            End If
                            ' A limit of 9999 skips the check entirely. Otherwise the card is
                            ' refused once its count on this terminal reaches the limit; for
                            ' example, with a limit of 3 and 3 transactions already done, the card
                            ' is rejected.
                            If frmMain.NewSmartInCard.FInCardMaxTranCount <> 9999 Then
                                If ChkIsExceedTranLimit(memberList.CardMember(0).CardNumber) >= frmMain.NewSmartInCard.FInCardMaxTranCount Then
                                    ShowWaitDialog("This Card Already Performed " & frmMain.NewSmartInCard.FInCardMaxTranCount.ToString & " Transaction On This Terminal. Please Try Another Card", True, "")
                                    Me.Dispose()

                                    Exit Sub

                                End If

                            End If
                            ' An empty expiry with PreActiveCard other than "0" is handled as a
                            ' pre-active card and bypasses the expiry test. Every other case
                            ' parses Expiry with CDate.
                            If memberList.CardMember(0).Expiry = "" And memberList.CardMember(0).PreActiveCard <> "0" Then
                            Else
                                ' A card counts as expired only when its expiry is strictly before
                                ' today and expiry enforcement is on. For example, an expiry of
                                ' yesterday prompts for renewal, while an expiry of today passes.
                                If CDate(memberList.CardMember(0).Expiry) < Now.Date And IncardExpiryEnable Then

                                    If ShowConfirmDialog("This Card - " & lblCardNo.Text & "  Already Expired." & vbCrLf &
                                                           "Do You Want to Renew Now?") =
                                            Windows.Forms.DialogResult.Yes Then
                                        ' On Yes, the card is bound to the bill row with a reduced
                                        ' set of fields and then the renewal button is clicked.
                                        ' The method exits at once, so the promotion refresh, the
                                        ' cursor reset and the staff purchase check at the end do
                                        ' not run on this path.
                                        txtCardNo.Enabled = False
                                        lblCardNo.Text = memberList.CardMember(0).CardNumber
                                        lblIDNO.Text = memberList.CardMember(0).Mobile
                                        If memberList.CardMember(0).Expiry = "" And memberList.CardMember(0).PreActiveCard <> "0" Then
                                            lblExpiryDate.Text = Today.Date
                                            lblName.Text = "PRE ACTIVE CARD"
                                        Else
                                            lblExpiryDate.Text = memberList.CardMember(0).Expiry
                                            lblName.Text = memberList.CardMember(0).CardCustomerName
                                        End If
                                        lblRemark.Text = memberList.CardMember(0).Remarks
                                        lblPackage.Text = memberList.CardMember(0).PackageName
                                        lblRegisteredOutlet.Text = memberList.CardMember(0).RegOutlet
                                        row("InCardNo") = lblCardNo.Text
                                        row("InCardName") = lblName.Text & " " & lblLastName.Text
                                        row("IncardOpenCreditBalance") = CDec(memberList.CardMember(0).CreditBal)
                                        frmMain.NewSmartInCard.CardType = memberList.CardMember(0).CardType
                                        frmMain.NewSmartInCard.CardPackage = memberList.CardMember(0).CardPackageID
                                        frmMain.NewSmartInCard.CardCreditBalance = CDec(memberList.CardMember(0).CreditBal)
                                        SelfRegPin = memberList.CardMember(0).SelfRegPin
                                        ' The local member record is written only when the row
                                        ' holds a card number. The expiry passed in is parsed back
                                        ' from the label text.
                                        If row("InCardNo") <> "" Then
                                            frmMain.NewSmartInCard.InCardInsertMemberRecord(row("InCardNo"), row("InCardName"), memberList.CardMember(0).IDNo, CDate(lblExpiryDate.Text), memberList.CardMember(0).CardPackageID, memberList.CardMember(0).MemberLvl, memberList.CardMember(0).PriceLvl, memberList.CardMember(0).CardType, memberList.CardMember(0).StampEn, memberList.CardMember(0).Addr1, memberList.CardMember(0).Addr2, memberList.CardMember(0).Poskod, memberList.CardMember(0).City, memberList.CardMember(0).State, memberList.CardMember(0).RegDate, memberList.CardMember(0).Mobile, memberList.CardMember(0).HomeNo, memberList.CardMember(0).MAPEn, memberList.CardMember(0).LastName, memberList.CardMember(0).Salutation)
                                        End If
                                        frmMain.SetMember(lblCardNo.Text)
                                        frmMain.NewSmartInCard.CardNo = lblCardNo.Text

                                        Me.btnChangeCardNo.Visible = True
                                        btnFullInfo.Visible = True
                                        btnCardRenew.PerformClick()
                                        Exit Sub
                                    Else
                                        Me.Cursor = Cursors.Default
                                        Exit Sub
                                    End If
                                End If
                            End If
                            ' The normal binding path is reached by active or pre-active cards
                            ' that are within the transaction limit and either not expired or not
                            ' subject to expiry enforcement.
                            txtCardNo.Enabled = False
                            lblCardNo.Text = memberList.CardMember(0).CardNumber
                            lblIDNO.Text = memberList.CardMember(0).Mobile
                            ' A pre-active card shows today's date and a placeholder name.
                            ' Salutation and last name labels are not set in that case, so they
                            ' keep whatever text they already had.
                            If memberList.CardMember(0).Expiry = "" And memberList.CardMember(0).PreActiveCard <> "0" Then

                                lblExpiryDate.Text = Today.Date
                                lblName.Text = "PRE ACTIVE CARD"
                            Else
                                lblExpiryDate.Text = memberList.CardMember(0).Expiry
                                lblName.Text = memberList.CardMember(0).CardCustomerName
                                lblSalutation.Text = memberList.CardMember(0).Salutation
                                lblLastName.Text = memberList.CardMember(0).LastName
                            End If

                            ' DOB must parse as a date; a year of 1900 means no real birthday is
                            ' on record. Same month and day shows the birthday picture, while same
                            ' month only shows the normal picture with the month marker. For
                            ' example, DOB 14 May 1990 on 14 May gives the birthday picture, and
                            ' on 20 May gives the marker.
                            If CDate(memberList.CardMember(0).DOB).Month = Date.Today.Month And CDate(memberList.CardMember(0).DOB).Day = Date.Today.Day And Not CDate(memberList.CardMember(0).DOB).Year = "1900" Then
                                PictureBox2.BackgroundImage = My.Resources.profile_Birthday_200
                                picBirthdayMonth.Visible = False
                            ElseIf CDate(memberList.CardMember(0).DOB).Month = Date.Today.Month And Not CDate(memberList.CardMember(0).DOB).Year = "1900" Then
                                PictureBox2.BackgroundImage = My.Resources.profile_200
                                picBirthdayMonth.Visible = True
                            Else
                                PictureBox2.BackgroundImage = My.Resources.profile_200
                                picBirthdayMonth.Visible = False
                            End If

                            lblRemark.Text = memberList.CardMember(0).Remarks
                            lblPackage.Text = memberList.CardMember(0).PackageName
                            lblRegisteredOutlet.Text = memberList.CardMember(0).RegOutlet
                            ' The row name joins first and last name labels with a space. For
                            ' example, "Ali" and "Tan" give "Ali Tan", and a pre-active card gives
                            ' the placeholder followed by the current last-name label.
                            row("InCardNo") = lblCardNo.Text
                            row("InCardName") = lblName.Text & " " & lblLastName.Text
                            row("IncardOpenCreditBalance") = CDec(memberList.CardMember(0).CreditBal)
                            row("IncardRemark1") = memberList.CardMember(0).Remarks
                            row("IncardRemark2") = memberList.CardMember(0).Remarks2
                            row("InCard_MXP") = memberList.CardMember(0).MXP
                            row("InCard_OXP") = memberList.CardMember(0).OXP
                            row("InCard_BXP") = memberList.CardMember(0).BXP
                            ' These form fields are filled only on this path and hold the member's
                            ' details for the rest of the form after the search.
                            SelfRegPin = memberList.CardMember(0).SelfRegPin
                            sEmail = memberList.CardMember(0).Email
                            sRemark = memberList.CardMember(0).Remarks
                            sRemark2 = memberList.CardMember(0).Remarks2
                            sName = memberList.CardMember(0).CardCustomerName
                            sMobileNo = memberList.CardMember(0).Mobile
                            sAddress1 = memberList.CardMember(0).Addr1
                            sAddress2 = memberList.CardMember(0).Addr2
                            sCity = memberList.CardMember(0).City
                            sPostCode = memberList.CardMember(0).Poskod
                            sState = memberList.CardMember(0).State
                            sCountry = memberList.CardMember(0).Country
                            sIDType = memberList.CardMember(0).IDType
                            sIDNo = memberList.CardMember(0).IDNo
                            sSalutation = memberList.CardMember(0).Salutation
                            sLastName = memberList.CardMember(0).LastName
                            frmMain.NewSmartInCard.CardType = memberList.CardMember(0).CardType
                            frmMain.NewSmartInCard.CardPackage = memberList.CardMember(0).CardPackageID
                            frmMain.NewSmartInCard.CardPackageName = memberList.CardMember(0).PackageName

                            frmMain.NewSmartInCard.CardCreditBalance = CDec(memberList.CardMember(0).CreditBal)
                            frmMain.NewSmartInCard.StampEnable = memberList.CardMember(0).StampEn

                            frmMain.NewSmartInCard.MXP = memberList.CardMember(0).MXP
                            frmMain.NewSmartInCard.OXP = memberList.CardMember(0).OXP
                            frmMain.NewSmartInCard.BXP = memberList.CardMember(0).BXP
                            frmMain.NewSmartInCard.MAPAmount = memberList.CardMember(0).MAPAmount
                            ' The purchase info is stripped of brackets and split on commas. The
                            ' first value becomes the purchase limit and the second the
                            ' percentage; for example, "[500,10]" becomes {"500","10"}. Fewer than
                            ' two values makes the index throw, which the outer handler reports.
                            Dim sMAPInfo As String = String.Empty
                            sMAPInfo = memberList.CardMember(0).MAPInfo
                            sMAPInfo = sMAPInfo.Replace("[", "")
                            sMAPInfo = sMAPInfo.Replace("]", "")

                            Dim arrayS As String()
                            arrayS = sMAPInfo.Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)

                            frmMain.NewSmartInCard.MAPPurchaseLimit = arrayS(0)
                            frmMain.NewSmartInCard.MAPPercentage = arrayS(1)

                            ' The bill row is flagged Y for staff purchase only when MAPEn is "1",
                            ' and N otherwise.
                            If memberList.CardMember(0).MAPEn.ToString = "1" Then
                                row("IsStaffPurchase") = "Y"
                            Else
                                row("IsStaffPurchase") = "N"
                            End If

                            row("MAPPurchaseLimit") = arrayS(0)
                            row("MAPPercent") = arrayS(1)
                            row("AcINCardPackageID") = memberList.CardMember(0).CardPackageID


                            If row("InCardNo") <> "" Then
                                frmMain.NewSmartInCard.InCardInsertMemberRecord(row("InCardNo"), row("InCardName"), memberList.CardMember(0).IDNo, CDate(lblExpiryDate.Text), memberList.CardMember(0).CardPackageID, memberList.CardMember(0).MemberLvl, memberList.CardMember(0).PriceLvl, memberList.CardMember(0).CardType, memberList.CardMember(0).StampEn, memberList.CardMember(0).Addr1, memberList.CardMember(0).Addr2, memberList.CardMember(0).Poskod, memberList.CardMember(0).City, memberList.CardMember(0).State, memberList.CardMember(0).RegDate, memberList.CardMember(0).Mobile, memberList.CardMember(0).HomeNo, memberList.CardMember(0).MAPEn, memberList.CardMember(0).LastName, memberList.CardMember(0).Salutation)
                            End If
                            ' The stamp button is only ever shown here, never hidden, so the later
                            ' stamp step depends on its visibility.
                            If memberList.CardMember(0).StampEn = "1" Then
                                btnStampRedeem.Visible = True
                            End If
                            ' Verify status "3" shows the verified badge and status "2" the
                            ' unverified badge, with DisableButtons(False) only for "2". Any other
                            ' status hides the panel and calls DisableButtons(True).
                            If memberList.CardMember(0).MemberVerifyStatus = "3" Then
                                picVerify.Image = My.Resources.Account_Verified
                                lblVerifyText.Text = "Verified"
                                lblVerifyText.ForeColor = Color.FromArgb(46, 155, 20)
                                fpnlVerifyStatus.Visible = True
                                DisableButtons(True)
                            ElseIf memberList.CardMember(0).MemberVerifyStatus = "2" Then
                                picVerify.Image = My.Resources.Account_Unverified
                                lblVerifyText.Text = "Unverified"
                                lblVerifyText.ForeColor = Color.FromArgb(239, 27, 36)
                                fpnlVerifyStatus.Visible = True
                                DisableButtons(False)
                            Else
                                fpnlVerifyStatus.Visible = False
                                DisableButtons(True)
                            End If
                            ' Card PIN entry is enabled only when CardPinEn is exactly "1".
                            If memberList.CardMember(0).CardPinEn <> "1" Then
                                frmMain.NewSmartInCard.CardPinEnable = False
                            Else
                                frmMain.NewSmartInCard.CardPinEnable = True
                            End If

                            ' SetMember runs only after every bill-row field above has been
                            ' written, and the shared card number is set right after it.
                            frmMain.SetMember(lblCardNo.Text)
                            frmMain.NewSmartInCard.CardNo = lblCardNo.Text
                            btnChangeCardNo.Visible = True
                            btnFullInfo.Visible = True

                            btnSearch2.Select()
                            ' When stamps are enabled, the stamp table is parsed from the same
                            ' member-search JSON and replaces the shared stamp info on
                            ' frmMain.NewSmartInCard.
                            If frmMain.NewSmartInCard.CardNo <> "" And btnStampRedeem.Visible = True Then
                                dtStamp = sm.ReadMemberSearchJson(memberListJson, dtStamp)
                                For Each rowE As DataRow In dtStamp.Rows
                                    If FuncLib.OpenSql("Select AcInCardStampId from AcInCardStampStockAs Where AcInCardStampId = " & stQuotedStr(rowE("StampId")) & " and RedeemQuantity >0 and RedeemQuantity<= " & Val(rowE("NewGiftBalance").ToString).ToString(CultureInfo.InvariantCulture)).Rows.Count > 0 Then

                                    End If

                                Next
                                frmMain.NewSmartInCard.INcardMemberStampInfo.Clear()
                                frmMain.NewSmartInCard.INcardMemberStampInfo = dtStamp
                            End If
                        Else
                            ' For zero or several cards, the grid gets a smaller column set than
                            ' the single-card path: Username instead of Email-only fields, with no
                            ' last name, salutation or ID type. The grid is then handed to the
                            ' picker.
                            dsMember.Tables(0).Clear()
                            For Each s In memberList.CardMember
                                Dim r As DataRow = dsMember.Tables(0).NewRow
                                r("CardNumber") = s.CardNumber
                                r("CardType") = s.CardType
                                r("Name") = s.CardCustomerName
                                r("Username") = s.Username
                                r("IDNo") = s.IDNo
                                r("Mobile") = s.Mobile
                                r("Addr1") = s.Addr1
                                r("Addr2") = s.Addr2
                                r("Status") = s.Status
                                r("DOB") = s.DOB
                                r("RegDate") = s.RegDate
                                r("RegOutletID") = s.RegOutletID
                                r("RegOutlet") = s.RegOutlet
                                r("Expiry") = s.Expiry
                                r("PtBal") = s.PtBal
                                r("PtValBal") = s.PtValBal
                                r("CreditBal") = s.CreditBal
                                r("DOBPromo") = s.DOBPromo
                                r("PackageName") = s.PackageName
                                r("CardPackageID") = s.CardPackageID
                                r("MemberLvl") = s.MemberLvl
                                r("DiscountLvl") = s.DiscountLvl
                                r("PriceLvl") = s.PriceLvl
                                r("OwnerID") = s.OwnerID
                                r("PreActiveCard") = s.PreActiveCard
                                r("SelfRegPin") = s.SelfRegPin
                                r("VoucherEn") = s.VoucherEn
                                r("ReferEn") = s.ReferEn
                                r("StampEn") = s.StampEn
                                r("ReferrerCardNo") = s.ReferrerCardNo
                                r("Remarks") = s.Remarks
                                r("Remarks2") = s.Remarks2
                                r("Poskod") = s.Poskod
                                r("City") = s.City
                                r("State") = s.State
                                r("CardPinEn") = s.CardPinEn
                                r("HomeNo") = s.HomeNo
                                r("IsOptInEReceipt") = s.EReceipt
                                r("CardExpiryEn") = s.CardExpiryEn
                                r("InCard_MXP") = s.MXP
                                r("InCard_OXP") = s.OXP
                                r("InCard_BXP") = s.BXP
                                r("Email") = s.Email
                                dsMember.Tables(0).Rows.Add(r)
                            Next
                            Dim frmMemberSearch As New frmInCardMemberSearch
                            frmMemberSearch.ShowMemberSearch(dsMember.Tables(0))
                            ' If the bill row has become detached by the time the picker returns,
                            ' the handler stops without touching it.
                            If row.RowState = DataRowState.Detached Then
                                Exit Sub
                            End If
                            ' When the picker leaves a member name on the form, the handler runs
                            ' itself again with search type -1. That search uses the card label
                            ' through the first argument position and normally takes the
                            ' single-card path.
                            If lblName.Text <> "" Then
                                txtCardNo.Enabled = False
                                cboSearchType.SelectedIndex = -1
                                btnSearch2.PerformClick()
                            End If
                        End If


                    Else
                        ' A reply whose Status is not "COMPLETE" is passed in raw to the process
                        ' form, and DoEvents lets that form paint before the method continues.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Customer"
                        frmIncardProcess.ProcessJsonResult(memberListJson)
                        Application.DoEvents()
                    End If
                Else
                    SearchLocalMember()
                End If
            Else
                SearchLocalMember()
            End If
            If SelfRegPin <> "" Then
            Else
            End If

            ' Promotions are recalculated after every path that reaches this point, whether
            ' online, picker or local.
            frmMain.POSPromotion(False, True)
            ' IncardExpiryEnable is only set inside the single-card loop, so on other paths it
            ' keeps its earlier value when deciding whether to show the renewal controls.
            If IncardExpiryEnable Then
                btnCardRenew.Visible = True
                lblExpiryDate.Visible = True
            End If
        Catch ex As Exception
            ' Any exception inside the Try, including failed CDate or CDec conversions and bad
            ' JSON, is reported with this code and message, and the steps below still run.
            CatchError(99002, "Process Error", ex.Message)
        End Try
        ' These final steps run after normal completion or a caught error, but not after the
        ' Return and Exit Sub paths inside the Try.
        Me.Cursor = Cursors.Default
        CheckStaffPurchaseLimit()


    End Sub

End Class
