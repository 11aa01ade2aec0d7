' Backs several setup-wizard pages: SST tax registration checks, a weighing scale connection test
' with quantity extraction, and discovery and testing of the POS server database connection, plus
' a few toggles and file pickers. For scales other than the ACLAS-OS2X model, the serial port's
' DataReceived handler reads a line into the shared sWeighingReadBuffer and marshals
' DoWeighingUpdate onto the UI thread to show it. btnWeighingQtyResult later slices that displayed
' text, so [Check Connection] must have received data first. The POS server fields are filled by
' GetMyPOSConnectionInfo from the current database and then checked by
' TestPOSServerDatabaseConnection.
Imports System.Net

Partial Public Class frmSetupWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False after showing a message when a tax is enabled but has no registration number.
    ''' Service tax is checked first, so at most one message appears per call.
    ''' </summary>
    Private Function CheckSSTBeforeSave() As Boolean
        Dim _R As DataRow = CType(SysCompanyProfileBindingSource.Current, DataRowView).Row
        ' Ends any pending edit on the bound row so the DBNull checks below see the row's current
        ' values.
        _R.EndEdit()
        ' A registration number counts as present if either the bound column is non-null or the
        ' textbox is non-empty.
        If chkSVTEnable.Checked = True And IsDBNull(_R("TaxSVTRegistrationNo")) = True And txtSVTRegCode.Text = "" Then
            ShowWaitDialog("Service Tax Enabled but Service Tax Registration No is Blank. Please Fill up to continue", True, "")
            Return False
        ElseIf chkSLTEnable.Checked = True And IsDBNull(_R("TaxSLTRegistrationNo")) = True And txtSLTRegCode.Text = "" Then
            ShowWaitDialog("Sales Tax Enabled but Sales Tax Registration No is Blank. Please Fill up to continue", True, "")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub chkManualSSTActivation_CheckedChanged(sender As Object, e As EventArgs) Handles chkManualSSTActivation.CheckedChanged
        If chkManualSSTActivation.Checked = True Then
            gbSST.Enabled = True
        Else
            gbSST.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps service tax and sales tax mutually exclusive: enabling sales tax while service tax is
    ''' on either clears service tax or reverts this box. Unchecking a box re-raises its
    ''' CheckedChanged handler, which does nothing when unchecked.
    ''' </summary>
    Private Sub chkSLTEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chkSLTEnable.CheckedChanged
        If chkSLTEnable.Checked = True Then
            If chkSVTEnable.Checked = True Then
                If ShowConfirmDialog("Not Allow Activate Service Tax and Sales Tax For Manual Activation. Proceed to Clear Service Tax Setting?") = DialogResult.Yes Then
                    chkSVTEnable.Checked = False
                    txtSVTRegCode.Text = ""
                Else
                    chkSLTEnable.Checked = False
                End If
            End If
        End If
    End Sub

    Private Sub chkSVTEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chkSVTEnable.CheckedChanged
        If chkSVTEnable.Checked = True Then
            If chkSLTEnable.Checked = True Then
                If ShowConfirmDialog("Not Allow Activate Service Tax and Sales Tax. Proceed to Clear Sales Tax Setting?") = DialogResult.Yes Then
                    chkSLTEnable.Checked = False
                    txtSLTRegCode.Text = ""
                Else
                    chkSVTEnable.Checked = False
                End If
            End If
        End If
    End Sub

    Private Sub tmsgstsst_Click(sender As Object, e As EventArgs) Handles tmsgstsst.Click
        WCSetting.SelectedPage = wpGSTSST
    End Sub

    ''' <summary>
    ''' For the ACLAS model, the port is opened at 9600 baud and closed at once, so the label
    ''' reflects only whether the open succeeded. Other models keep WeighingMachinePort open so
    ''' DataReceived can stream readings.
    ''' </summary>
    Private Sub btnWeighingTestCon_Click(sender As Object, e As EventArgs) Handles btnWeighingTestCon.Click
        Try
            If cboWeighingModel.Text = "ACLAS-OS2X" Then
                Dim bConnected As Boolean = ACLASDLL.__Open(sWeighingComPortName, 9600)
                Call ACLASDLL.__Close()
                If bConnected = True Then
                    lblWeighingText.Text = "Connected..."
                    lblWeighingText.ForeColor = Color.Green
                Else
                    lblWeighingText.Text = "Failed to Connect..."
                    lblWeighingText.ForeColor = Color.Red
                End If
            Else
                ' SerialPort does not allow PortName to change while open, so the port is closed
                ' before switching to the selected COM port.
                WeighingMachinePort.Close()
                WeighingMachinePort.PortName = cboWeighingComPort.Text
                If WeighingMachinePort.IsOpen = False Then
                    lblWeighingText.Text = "Connected..."
                    lblWeighingText.ForeColor = Color.Green
                    ' The flag is set before opening because DataReceived ignores input while it
                    ' is False.
                    bWeighingComOpen = True
                    WeighingMachinePort.Open()
                End If
            End If
        Catch ex As Exception
            lblWeighingText.Text = ex.Message
            lblWeighingText.ForeColor = Color.Red
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a SerialPort worker thread; ReadLine blocks until a full line arrives, and the UI is
    ''' updated only through BeginInvoke.
    ''' </summary>
    Private Sub WeighingMachinePort_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles WeighingMachinePort.DataReceived
        If bWeighingComOpen = True And WeighingMachinePort.BytesToRead > 0 Then
            Try
                sWeighingReadBuffer = WeighingMachinePort.ReadLine()
                If sWeighingReadBuffer Is Nothing Then
                    WeighingMachinePort.Close()
                    Exit Sub
                End If
                Try
                    Me.BeginInvoke(New EventHandler(AddressOf DoWeighingUpdate))
                Catch ex As Exception
                    ' BeginInvoke throws once the form's handle is gone; the port is then closed
                    ' so no further events arrive.
                    WeighingMachinePort.Close()
                End Try
            Catch ex As Exception
                CatchError(50018, "Error Weighing Machine Reading Record.", ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread; the digit count it shows is what the user needs to choose From and To
    ''' positions.
    ''' </summary>
    Sub DoWeighingUpdate(ByVal sender As Object, ByVal e As EventArgs)
        txtWeighingDisplayResult.Text = sWeighingReadBuffer
        lblWeighingText.Text = String.Format("Total {0} digit.", txtWeighingDisplayResult.TextLength)
    End Sub

    Private Sub btnWeighingQtyResult_Click(sender As Object, e As EventArgs) Handles btnWeighingQtyResult.Click
        If cboWeighingModel.Text = "ACLAS-OS2X" Then
            Dim bConnected As Boolean = ACLASDLL.__Open(sWeighingComPortName, 9600)
            Dim buffer As New System.Text.StringBuilder(256)
            ' The StringBuilder is passed with 256 characters of capacity for the library to fill
            ' with the raw weight string.
            Dim bResult As Boolean = ACLASDLL.__GetWeightEx(buffer)
            ACLASDLL.__Close()

            If bResult = True And buffer.ToString() <> "" Then
                lblWeighingQtyResult.Text = ACLASDLL.ParseQty(buffer.ToString())
            Else
                lblWeighingQtyResult.Text = "Failed to Get Result"
            End If
        Else
            ' Positions are 1-based and inclusive, and To must be strictly greater than From, so a
            ' one-character range is rejected.
            If CInt(txtWeighingQtyPositionTo.Value) < CInt(txtWeighingQtyPositionFrom.Value) Then
                ShowWaitDialog("From Position cannot less than To Position, please set correct position", True, "")
            ElseIf CInt(txtWeighingQtyPositionTo.Value) = CInt(txtWeighingQtyPositionFrom.Value) Then
                ShowWaitDialog("From Position and To Position cannot set at same position, please set correct position", True, "")
            ElseIf txtWeighingDisplayResult.TextLength = 0 Then
                ShowWaitDialog("Please click [Check Connection] then put some weight on weighing machine until [Result From Scale] show result.", True, "")
            ElseIf txtWeighingQtyPositionFrom.Value > txtWeighingDisplayResult.TextLength Or txtWeighingQtyPositionTo.Value > txtWeighingDisplayResult.TextLength Then
                ShowWaitDialog("Please make sure from position and to position not greater than total digit of [Result From Scale].", True, "")
            Else
                ' Example: with the display "ST,+0012.50kg", From 5 and To 11 give Substring(4,
                ' 7), which is "0012.50".
                lblWeighingQtyResult.Text = txtWeighingDisplayResult.Text.Substring(CInt(txtWeighingQtyPositionFrom.Value) - 1, (CInt(txtWeighingQtyPositionTo.Value) - CInt(txtWeighingQtyPositionFrom.Value)) + 1)
                ' A non-numeric slice only triggers a warning; the label still keeps the extracted
                ' text.
                If Not IsNumeric(lblWeighingQtyResult.Text) Then ShowWaitDialog("Please set the correct position to avoid any unnecessary issue happen.", True, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the flag makes any late DataReceived event skip reading.
    ''' </summary>
    Private Sub frmSetupWizard_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        WeighingMachinePort.Close()
        bWeighingComOpen = False
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck, unlocking the credential fields and reloading the connection
    ''' info. When the socket ID is blank, the lookup unchecks this box, which re-enters this
    ''' handler once.
    ''' </summary>
    Private Sub chkIsPOSServer_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsPOSServer.CheckedChanged
        txtPOSServerDBInstance.ReadOnly = False
        txtPOSServerDBUserName.ReadOnly = False
        txtPOSServerDBPassword.ReadOnly = False

        GetMyPOSConnectionInfo()
    End Sub

    Private Sub btnTestConnectionPOSServer_Click(sender As Object, e As EventArgs) Handles btnTestConnectionPOSServer.Click
        ' Nothing happens and no message is shown when the instance or database name is blank.
        If txtPOSServerDBInstance.Text.Trim <> "" And txtPOSServerDBName.Text.Trim <> "" Then
            TestPOSServerDatabaseConnection()
        End If
    End Sub

    ''' <summary>
    ''' Builds a SQL-authentication connection string straight from the textboxes, opens it once to
    ''' prove it is reachable, and then disposes it. POSServer_SQLClient is replaced on every test.
    ''' </summary>
    Private Sub TestPOSServerDatabaseConnection()
        Dim sConnectionString As String = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", txtPOSServerDBInstance.Text, txtPOSServerDBName.Text, txtPOSServerDBUserName.Text, txtPOSServerDBPassword.Text)
        POSServer_SQLClient = New SqlClient.SqlConnection(sConnectionString)
        Try
            Cursor = Cursors.WaitCursor
            POSServer_SQLClient.Close()
            POSServer_SQLClient.Open()
            MessageBox.Show("POS Server connection succeeded.", "Test Connection", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MessageBox.Show("POS Server connection failed." & vbNewLine & ex.Message, "Test Connection", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Cursor = Cursors.Default
        End Try
        POSServer_SQLClient.Dispose()
        Cursor = Cursors.Default
    End Sub

    Private Sub GetMyPOSConnectionInfo()
        ' @@SERVICENAME returns the SQL Server instance's service name and db_name() returns the
        ' current database; the socket ID comes from SysSetting in the same round trip.
        Dim sSql As Object = "select @@SERVICENAME as myServerName,db_name() as myDBName,(select AcClientSocketID from SysSetting) as myClientSocketID"
        Dim _Dt As DataTable = ExecuteSQLCommand(sSql)
        ' With no rows returned, the fields keep their previous values.
        If _Dt.Rows.Count > 0 Then
            With _Dt.Rows(0)
                If .Item("MyClientSocketID").ToString.Trim = String.Empty Then
                    chkIsPOSServer.Checked = False
                    ShowWaitDialog("Failed to get Client Socket ID for this POS." & vbNewLine & "Please make sure Client Socket version is up-to-date and setup connection is done.", True, "")
                Else
                    sMyClientSocketID = .Item("myClientSocketID").ToString
                    txtPOSServerClientSocketID.Text = .Item("myClientSocketID").ToString
                    ' Prefixes the instance name with this machine's IPv4 address, giving the form
                    ' host\instance.
                    txtPOSServerDBInstance.Text = GetCurrentIpAddress() & "\" & .Item("myServerName").ToString
                    txtPOSServerDBName.Text = .Item("myDBName").ToString
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Returns the first IPv4 address of the local host entry. If there is none, the loop ends
    ''' without a Return and the function yields Nothing.
    ''' </summary>
    Private Function GetCurrentIpAddress() As String
        Dim sHostName As Object = Dns.GetHostEntry(Dns.GetHostName)     'get the ip information

        For Each ip As IPAddress In sHostName.AddressList               'loop through ip list
            If ip.AddressFamily = Sockets.AddressFamily.InterNetwork Then 'check if ip is ipv4
                Return ip.ToString                                      'return ip as string
            End If
        Next
    End Function

    Private Sub ClearPOSSeverConnection()
        txtPOSServerClientSocketID.Text = ""
        txtPOSServerDBInstance.Text = ""
        txtPOSServerDBName.Text = ""
        txtPOSServerDBUserName.Text = ""
        txtPOSServerDBPassword.Text = ""
    End Sub

    Private Sub cboWeighingModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWeighingModel.SelectedIndexChanged
        ' Only the first model in the list uses manual From/To positions; other entries disable
        ' them.
        Select Case cboWeighingModel.SelectedIndex
            Case 0
                txtWeighingQtyPositionFrom.Enabled = True
                txtWeighingQtyPositionTo.Enabled = True
            Case Else
                txtWeighingQtyPositionFrom.Enabled = False
                txtWeighingQtyPositionTo.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Shared by both radio buttons: the mode group is shown only for the first server, and every
    ''' detail group is hidden again on each click.
    ''' </summary>
    Private Sub rbInCardServer1_Click(sender As Object, e As EventArgs) Handles rbInCardServer2.Click, rbInCardServer1.Click
        If rbInCardServer1.Checked = True Then
            gbInCardMode.Visible = True
        Else
            gbInCardMode.Visible = False
        End If
        gbInCardProduction.Visible = False
        gbInCardTesting.Visible = False
        gbInCardOther.Visible = False
        gbInCardAPIEndPoint.Visible = False
    End Sub

    ''' <summary>
    ''' Makes the two weighing methods mutually exclusive, distinguishing them through the
    ''' late-bound sender.name. Unchecking the other box re-raises this handler, which does nothing
    ''' for an unchecked box.
    ''' </summary>
    Private Sub chkIsWeighing_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsWeighing.CheckedChanged, chkIsWeighingMethod2.CheckedChanged
        If sender.name = "chkIsWeighing" Then
            If chkIsWeighing.Checked = True Then
                chkIsWeighingMethod2.Checked = False
            End If
        ElseIf sender.name = "chkIsWeighingMethod2" Then
            If chkIsWeighingMethod2.Checked = True Then
                chkIsWeighing.Checked = False
            End If
        End If
    End Sub

    Private Sub btnLogoPic_Click(sender As Object, e As EventArgs) Handles btnLogoPic.Click
        OpenFileDialog.InitialDirectory = Application.StartupPath
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then txtLogoPicPath.Text = OpenFileDialog.FileName
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the 32-bit fingerprint driver archive with the system's default handler; the other
        ' link opens the 64-bit archive.
        Process.Start("http://downloads.example/updater/Driver/FingerPrint/FingerPrintDriver_x86.zip")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://downloads.example/updater/Driver/FingerPrint/FingerPrintDriver_x64.zip")
    End Sub

    Private Sub beSolvaDexSoundFile_Click(sender As Object, e As EventArgs) Handles beSolvaDexSoundFile.Click
        Dim ofd As New OpenFileDialog
        ofd.InitialDirectory = Application.StartupPath
        ' The last filter entry combines all three audio extensions into a single choice.
        ofd.Filter = "WAV|*.wav|MP3|*.mp3|WMA|*.wma|All File|*.wav;*.mp3;*.wma"
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtSolvaDexSoundFile.Text = ofd.FileName
        End If
    End Sub

    ''' <summary>
    ''' Reloads the connection info without changing the read-only state of the credential fields.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        GetMyPOSConnectionInfo()
    End Sub
End Class
