' Sets up a setup wizard. On load it fills the lookup and settings tables, lists the known
' terminals for the SolvaDex picker, and loads the current terminal's document-number rows before
' calling LoadSetting. The test buttons copy drawer and display choices into shared globals and
' save My.Settings before exercising the hardware. When the terminal box is left, that terminal's
' document numbers are reloaded, and if none exist a default numbering set is added to the dataset
' through GenDocNo and GenDocNoList.
Imports DevExpress.XtraWizard

Partial Public Class frmSetupWizard
    Inherits System.Windows.Forms.Form

    Private Sub frmSetupWizard_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.SSTTableAdapter.Fill(Me.LookUpDataSet.SST)

        ' The list is cleared first so that loading again does not duplicate terminal names; each
        ' row of SysTerminalSetting becomes one choice.
        cboSolvaDexTerminal.Items.Clear()
        Dim dt3 As New DataTable

        dt3 = OpenSql("Select Terminal from SysTerminalSetting")
        For Each dr As DataRow In dt3.Rows
            cboSolvaDexTerminal.Items.Add(dr("Terminal").ToString)
        Next

        Me.AcGstTaxTableAdapter.Fill(Me.LookUpDataSet.AcGstTax)
        Me.AcDefAccTableAdapter.Fill(Me.FNBDataSet.AcDefAcc)

        'Setting Section
        Me.SysSettingTableAdapter.Fill(Me.FNBDataSet.SysSetting)

        Me.SysCompanyProfileTableAdapter.Fill(Me.FNBDataSet.SysCompanyProfile)
        ' SysDocNo is filtered by the global sTerminal, and the text box is then set to the same
        ' value so the box and the loaded rows agree.
        Me.SysDocNoTableAdapter.Fill(Me.FNBDataSet.SysDocNo, sTerminal)

        txtTerminal.Text = sTerminal 'Fixed only allow Terminal Setup And Register Terminal To auto Load Terminal

        ' This reads the first SysSetting row, so the settings table must hold at least one row or
        ' the load fails.
        sSolvaDexTerminal = FNBDataSet.SysSetting(0).Item("SolvaDexTerminal").ToString
        ' sTerminalNo keeps the terminal shown at load, and txtTerminal_Leave compares it against
        ' later edits.
        sTerminalNo = txtTerminal.Text

        ' LoadSetting runs last, after every table above has been filled.
        LoadSetting()
    End Sub

    Private Sub btnTestDrawer_Click(sender As System.Object, e As System.EventArgs)
        sDrawerPort = cboDrawerPort.Text
        My.Settings.Save()

        ConvertKickCommand(cboDrawerCommand.Text)

        If chkLinkDrawer.Checked Then
            Try
                ' With "By Printer" the drawer is opened through the printer, either by sending
                ' the command string or by OpenDrawer. Any other choice is a port name, and
                ' Kick.dbg is copied to it by a hidden cmd process.
                If cboDrawerPort.Text = "By Printer" Then
                    If chkUseCashDrawerCommand.Checked = True Then
                        Call RawPrinter.SendStringToPrinter("drawer", ConvertDrawerCommand(cboDrawerCommand.Text))
                    Else
                        OpenDrawer()
                    End If
                Else
                    Shell("cmd.exe /C copy Kick.dbg " & sDrawerPort, AppWinStyle.Hide)
                End If


            Catch ex As Exception
                ' Failures are reported through CatchError with code 50065 instead of being
                ' raised.
                CatchError(50065, "Error Open Cash Drawer. Please Check Printer Status.", ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnTestDisplayPool_Click(sender As Object, e As System.EventArgs) Handles btnTestDisplay.Click
        ' The port and serial parameters go into globals and are saved before CustomerDisplay
        ' sends the two test lines.
        sDisplayPort = cboDisplayport.Text
        sManualDisPlaySetting = "Y"
        sDisplayBaudRate = cboBaudRate.Text
        sDisplayDataBit = cboDataBit.Text
        sDisplayStopBit = cboStopBit.Text
        sDisplayParity = cboDisplayParity.Text
        My.Settings.Save()
        CustomerDisplay(txtDisplay1.Text, txtDisplay2.Text)
    End Sub

    Private Sub GenDocNo()
        ' Every row currently loaded is marked deleted before the default set is added.
        For Each dr As DataRow In FNBDataSet.SysDocNo.Rows
            dr.BeginEdit()
            dr.Delete()
            dr.EndEdit()
        Next

        ' The group is the terminal name plus a prefix, and numbering starts at 1000001. For
        ' terminal "T1", Invoice gets group "T1INV-".
        GenDocNoList(txtTerminal.Text & "-", "CBCNT", "Cash Count", 1000001)
        GenDocNoList(txtTerminal.Text & "-", "ARCSH", "Cash Sales", 1000001)
        GenDocNoList(txtTerminal.Text & "INV-", "ARINV", "Invoice", 1000001)
        GenDocNoList(txtTerminal.Text & "-", "ARCSC", "InComplete Cash Sales", 1000001)
        GenDocNoList(txtTerminal.Text & "-", "CBCIO", "Cash In/Out", 1000001)
        GenDocNoList(txtTerminal.Text & "D-", "DEP", "DEPOSIT", 1000001)
        GenDocNoList(txtTerminal.Text & "H-", "RN", "Cash Sales On Hold", 1000001)
        GenDocNoList(txtTerminal.Text & "-", "CRD", "Card File", 1000001)
        GenDocNoList(txtTerminal.Text & "SF-", "STF", "Staff Meal", 1000001)
        GenDocNoList(txtTerminal.Text & "R-", "PNT", "Point Redemption", 1000001)
        GenDocNoList(txtTerminal.Text & "S2G-", "S2G", "SolvaDex", 1000001)
        GenDocNoList(txtTerminal.Text & "BIR-", "BIR", "Bank In Reconcilation", 1000001)
        GenDocNoList(txtTerminal.Text & "SHFT-", "SHFT", "Shift", 1000001)
    End Sub

    Private Sub GenDocNoList(ByVal sDocumentGroup As String, ByVal sDocumentType As String, ByVal sDescription As String, ByVal iLastNumber As Integer)
        Dim dr As DataRow
        Try
            dr = FNBDataSet.SysDocNo.NewRow
            dr.BeginEdit()
            dr("Terminal") = txtTerminal.Text
            dr("DocumentGroup") = sDocumentGroup
            dr("DocumentType") = sDocumentType
            dr("Description") = sDescription
            dr("LastNumber") = iLastNumber
            ' The row is stamped with the logged-in cashier and the current time.
            dr("EditBy") = frmLogin.sCashier
            dr("EditDate") = Now()
            FNBDataSet.SysDocNo.Rows.Add(dr)

        Catch ex As Exception
            CatchError(50059, "Error Generate Document No", ex.Message)
        End Try

    End Sub

    Private Sub txtTerminal_Leave(sender As Object, e As EventArgs)
        If String.IsNullOrEmpty(txtTerminal.Text) Then Exit Sub
        Me.SysDocNoTableAdapter.Fill(Me.FNBDataSet.SysDocNo, txtTerminal.Text)
        ' Defaults are generated only when the terminal has no rows, so existing numbering is
        ' kept.
        If FNBDataSet.SysDocNo.Rows.Count = 0 Then
            GenDocNo()
        End If
        ' This warns only when the loaded terminal was the SolvaDex terminal. The blank check
        ' stops two empty names from counting as a match.
        If sTerminalNo = sSolvaDexTerminal And sSolvaDexTerminal <> "" Then
            If txtTerminal.Text <> sTerminalNo Then
                ShowWaitDialog("Terminal No Changed. Please set the Solvadex Terminal No", True, "")
            End If
        End If

        ' FindStringExact matches the whole name and ignores case. A terminal "T1" is still added
        ' if "T10" is already listed.
        If cboSolvaDexTerminal.FindStringExact(txtTerminal.Text) < 0 Then cboSolvaDexTerminal.Items.Add(txtTerminal.Text)
    End Sub

End Class
