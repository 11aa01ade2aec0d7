' Sets up the report preview form's look and its filter inputs before the user picks a report.
' LoadCustomTheme paints panels, combo boxes and report radio buttons with colours from
' ThemeLibrary. The Load handler fills the lookup tables, builds the start/end range lists for
' terminals, cashiers, sales persons and waiters, sets default dates and options, and hides
' whatever FuncLib.CheckOnlyUserAccess refuses. Layout is suspended for the whole setup and
' resumed in a Finally block. HighlightReport on TabControlPanel1 runs last, after all visibility
' changes, and is reached only when setup throws nothing.
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports System.Drawing.Printing

Partial Public Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses three colour roles. TopMainPanel goes on the top panel. PanelType1 goes on the side,
    ''' bottom and expander panels and also on the radio buttons' checked background, so a checked
    ''' button blends with its panel. PanelType3 goes on the filter combo boxes. Each colour is
    ''' fetched again per control, so a changed theme only shows after this method runs again.
    ''' </summary>
    Sub LoadCustomTheme()
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlLeft.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        ExpCalendar.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        ExpCondition.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlRight.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlBottom.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        ' Only these combo boxes are themed here; the customer range boxes keep their designer
        ' colours.
        cboStaTerminal.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboEndTerminal.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboStaCashier.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboEndCashier.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboStaSalesPerson.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboEndSalesPerson.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboStaWaiter.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboEndWaiter.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboColumnOrder.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboRowOrder.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)

        ' FlatAppearance.CheckedBackColor only shows while a button is checked, so unchecked
        ' report buttons keep their normal background.
        rbDailySum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCollectionSum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbDailyTotal.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbSalesHourSum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbSalesOrderHourSum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbDepositCollection.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbDailySummryOnlineSales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbDepositVoidSales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        rbDailyDetail.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCollectionDetail.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbRefund.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        rbTopAnalQty.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbTopAnalSales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        rbSMMasterDailySales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbSMItemDailySales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        rbIncompleteSales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbOnlineSales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        rbAuditTrail.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbAuditTrailTrack.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbTimeAttend.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbUserCredit.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        rbCrossDailySum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCrossCollectionSum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCrossDailyTotal.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCrossDepositCollection.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCrossDailySummryOnlineSales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCrossDepositVoidSales.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCrossSalesHourSum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rbCrossSalesOrderHourSum.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        rdbOnlineDailyCollection.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineDailyTotal.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineDepositCollection.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineCashierSession.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineOutGoing.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlinePOSBill.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineVoucherCoupon.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineCreditCard.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineFullTaxInvoice.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineDropOut.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        rdbOnlineExchangeRefund.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)


    End Sub
    ''' <summary>
    ''' All steps run inside Try/Finally with no Catch, so a failed Fill or query leaves the form's
    ''' Load with an exception. ResumeLayout still runs, but HighlightReport is skipped.
    ''' </summary>
    Private Sub frmPreviewReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Batches the many list, text and visibility changes below into one layout pass at
            ' ResumeLayout.
            SuspendLayout()
            ' These three tables feed the terminal, cashier and sales person lists below, so they
            ' must be filled before the loops read them.
            Me.TerminalTableAdapter.Fill(Me.LookUpDataSet.Terminal)
            Me.AcPersonalTableAdapter.Fill(Me.LookUpDataSet.AcPersonal)
            Me.AcSmTableAdapter.Fill(Me.LookUpDataSet.AcSm)

            ' Moves the binding source's current record to the last terminal row before the combo
            ' lists are built.
            Me.TerminalBindingSource.MoveLast()

            ' Start and end lists get the same items in table order, so index positions match
            ' between the two boxes.
            For Each R As LookUpDataSet.TerminalRow In Me.LookUpDataSet.Terminal
                cboEndTerminal.Properties.Items.Add(R("Terminal").ToString())
                cboStaTerminal.Properties.Items.Add(R("Terminal").ToString())
            Next

            ' Defaults the end of the range to the last terminal. With terminals T1, T2 and T3,
            ' Count - 1 = 2 selects T3. With no rows the index is -1, which leaves nothing
            ' selected.
            cboEndTerminal.SelectedIndex = cboEndTerminal.Properties.Items.Count - 1

            ' Cashier codes come from LookUpDataSet.AcPersonal, filled above.
            For Each R As LookUpDataSet.AcPersonalRow In Me.LookUpDataSet.AcPersonal
                cboEndCashier.Properties.Items.Add(R("Code").ToString())
                cboStaCashier.Properties.Items.Add(R("Code").ToString())
            Next
            ' The start box opens on the first code and the end box on the last, so the default
            ' range covers every listed cashier.
            cboStaCashier.SelectedIndex = 0

            cboEndCashier.SelectedIndex = cboEndCashier.Properties.Items.Count - 1

            ' Sales person codes come from the AcSm table and follow the same first-to-last
            ' default as the cashiers.
            For Each R As LookUpDataSet.AcSmRow In Me.LookUpDataSet.AcSm
                cboEndSalesPerson.Properties.Items.Add(R("Code").ToString())
                cboStaSalesPerson.Properties.Items.Add(R("Code").ToString())
            Next

            cboStaSalesPerson.SelectedIndex = 0

            cboEndSalesPerson.SelectedIndex = cboEndSalesPerson.Properties.Items.Count - 1

            ' Waiter codes are read with a separate query on AcPersonal through FuncLib.OpenSql,
            ' not from the filled dataset, though both read the Code column.
            Dim DtPersonal As DataTable = FuncLib.OpenSql("Select Code From AcPersonal")
            For Each R As DataRow In DtPersonal.Rows
                cboStaWaiter.Properties.Items.Add(R("Code").ToString())
                cboEndWaiter.Properties.Items.Add(R("Code").ToString())
            Next

            cboStaWaiter.SelectedIndex = 0

            cboEndWaiter.SelectedIndex = cboEndWaiter.Properties.Items.Count - 1

            ' The start terminal is set by text from FuncLib.GetFirstKey, not by index, so its
            ' value need not be one of the listed items.
            cboStaTerminal.Text = FuncLib.GetFirstKey("SysTerminalSetting", "Terminal")

            ' The customer range is set only as text from the first and last AcCard codes. No item
            ' list is built for these boxes here.
            cboStaCustomer.Text = FuncLib.GetFirstKey("AcCard", "Code")
            cboEndCustomer.Text = FuncLib.GetLastKey("AcCard", "Code")

            ' Both order boxes need at least one item. The column order is set again to 1 further
            ' down, after the summary handler has run.
            cboColumnOrder.SelectedIndex = 0
            cboRowOrder.SelectedIndex = 0

            rbDailySum.Select()

            ' Both dates start at today, so the default range is a single day.
            dtpStaTime.EditValue = DateTime.Today()
            dtpEndTime.EditValue = DateTime.Today()
            ' If rdSummary is already checked, setting Checked raises no CheckedChanged, so the
            ' handler is called directly. It gets Nothing for sender and e and must work without
            ' them.
            rdSummary.Checked = True
            rdSummary_CheckedChanged(Nothing, Nothing)

            ' Runs after rdSummary_CheckedChanged, so index 1 is the column order left in place
            ' even if that handler set another one.
            cboColumnOrder.SelectedIndex = 1


            ' Each check below can only hide a control and nothing here shows it again. A failed
            ' check on a group code hides both its radio button and its tab page, so the user can
            ' neither pick the group nor see its reports.
            If Not FuncLib.CheckOnlyUserAccess("10193") Then
                rdSummary.Visible = False
                TbSummary.Visible = False
            End If

            If Not FuncLib.CheckOnlyUserAccess("10240") Then
                rbDailyTotal.Visible = False
            End If


            ' The Design, Preview and Print buttons each have their own access code, so a user
            ' may, for example, preview a report but not print it.
            If Not FuncLib.CheckOnlyUserAccess("10194") Then
                btnDesign.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10195") Then
                btnPreview.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10196") Then
                btnPrint.Visible = False
            End If
            ' rbDailySum was selected above before this check, so the default selection happens
            ' even when the button ends up hidden.
            If Not FuncLib.CheckOnlyUserAccess("10197") Then
                rbDailySum.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10198") Then
                rbCollectionSum.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10199") Then
                rbSalesHourSum.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10200") Then
                rbSalesOrderHourSum.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10201") Then
                rbDepositCollection.Visible = False
            End If

            ' The detail group follows the same pattern as the summary group: one code for the
            ' group and its tab, then one per report.
            If Not FuncLib.CheckOnlyUserAccess("10202") Then
                rdDetail.Visible = False
                TbDetail.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10203") Then
                rbDailyDetail.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10204") Then
                rbCollectionDetail.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10205") Then
                rbRefund.Visible = False
            End If

            If Not FuncLib.CheckOnlyUserAccess("10206") Then
                rbTopAnalQty.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10207") Then
                rbTopAnalSales.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10208") Then
                rbSMMasterDailySales.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10209") Then
                rbSMItemDailySales.Visible = False
            End If

            ' System group: one code hides the group and its tab, then one code per audit,
            ' attendance and credit report.
            If Not FuncLib.CheckOnlyUserAccess("10210") Then
                rdSystem.Visible = False
                TbSystem.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10211") Then
                rbAuditTrail.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10212") Then
                rbAuditTrailTrack.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10213") Then
                rbTimeAttend.Visible = False
            End If
            If Not FuncLib.CheckOnlyUserAccess("10214") Then
                rbUserCredit.Visible = False
            End If

            If Not FuncLib.CheckOnlyUserAccess("10215") Then
                rdMisc.Visible = False
                TbMisc.Visible = False
            End If

            ' These kitchen and list options have only their own radio button hidden. No tab page
            ' is hidden with them.
            If Not FuncLib.CheckOnlyUserAccess("10216") Then
                rdKitchen.Visible = False
            End If

            If Not FuncLib.CheckOnlyUserAccess("10217") Then
                rdHoldKitchen.Visible = False
            End If

            If Not FuncLib.CheckOnlyUserAccess("10218") Then
                rdTableSlip.Visible = False
            End If

            If Not FuncLib.CheckOnlyUserAccess("10219") Then
                rdWLPrgLst.Visible = False
            End If

            If Not FuncLib.CheckOnlyUserAccess("10220") Then
                rdWLDoneLst.Visible = False
            End If

            ' The open counter option also hides its tab page, like the main groups.
            If Not FuncLib.CheckOnlyUserAccess("10221") Then
                rdOpenCounter.Visible = False
                tbOpenCounter.Visible = False
            End If

            ' The online sales options are hidden when sSolvaDexLicenseID is empty. The cross and
            ' online report buttons have no permission check in this handler.
            If DefaultSetting.sSolvaDexLicenseID = "" Then
                rbDailySummryOnlineSales.Visible = False
                rbOnlineSales.Visible = False
            End If


        Finally
            ' Always runs, so a failed load does not leave the form with layout suspended.
            ResumeLayout()
        End Try

        ' Runs after every visibility change, so it sees which report buttons on TabControlPanel1
        ' are still shown.
        Call HighlightReport(TabControlPanel1)
    End Sub

End Class
