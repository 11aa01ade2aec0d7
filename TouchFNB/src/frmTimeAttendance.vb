' Records staff sign-ins and sign-outs, entered by keypad, card swipe or fingerprint, as rows in
' AcTimeAttend through the shared frmLogin.conn connection. Typed or swiped text is turned into
' sLogInPassword and posted by btnOK_Click, by Enter, or at once when swipe data is recognised; a
' fingerprint match posts the matched code through ProcessLoginViaFingerPrint. ProcessTimeInOut
' reads the person's latest attendance row and then inserts a new IN row, closes the open row as
' OUT, or, when sTimeAttendType is "Y", inserts a row with the type picked on the swap-type
' buttons. Timers share form state: Timer1 counts down to clearing the display, SwipeCacheTime
' blocks new entries through canLogIn, Timer3 forgets the last user, and Timer2 drives the clock
' label.
Imports System.Data.SqlClient

Public Class frmTimeAttendance

    ''' <summary>
    ''' Reset to zero each time the form is shown; only read in txtCode_TextChanged, where it is
    ''' compared with zero.
    ''' </summary>
    Dim iLoginTime As Integer
    ''' <summary>
    ''' Countdown read by Timer1_Tick; set to 9 after a posting so the refresh caption counts down
    ''' before the display is cleared.
    ''' </summary>
    Dim iTimer As Integer
    ''' <summary>
    ''' Number of SwipeCacheTime ticks to wait before entry is re-enabled: 2 after a recognised
    ''' swipe, 3 after a posted record.
    ''' </summary>
    Dim iSwipeCache As Integer

    Public sUserName As String
    ''' <summary>
    ''' Entry of the last person posted, used to ask for confirmation on an immediate repeat; Timer3
    ''' clears it.
    ''' </summary>
    Public sLastLoginUser As String

    ''' <summary>
    ''' Swap type chosen on the type buttons; empty means none chosen, which blocks posting when
    ''' sTimeAttendType is "Y" and chkLastStatus is unchecked.
    ''' </summary>
    Dim sCompulSwapType As String = ""
    ''' <summary>
    ''' Counts Timer2 ticks so the clock is resynchronised from the server every 30 ticks.
    ''' </summary>
    Private iSecondCount As Integer = 0
    ''' <summary>
    ''' One handler serves all ten digit buttons and appends the button caption, so each caption
    ''' must be exactly its digit; focus goes back to txtCode so swipe and keyboard input keep
    ''' landing there.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click
        Dim button As DevExpress.XtraEditors.SimpleButton
        button = CType(sender, DevExpress.XtraEditors.SimpleButton)
        txtCode.Text = txtCode.Text & button.Text
        txtCode.Focus()

    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackSpace.Click
        If Len(txtCode.Text) > 0 Then
            ' Mid is 1-based: for "1234", Len is 4 and Mid(text, 1, 3) gives "123"; the length
            ' check above keeps an empty box from asking for length -1.
            txtCode.Text = Mid(txtCode.Text, 1, Len(txtCode.Text) - 1)
        End If
        txtCode.Focus()
    End Sub
    ''' <summary>
    ''' Clears any code left from a previous use each time the form appears.
    ''' </summary>
    Private Sub frmTimeAttendace_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        txtCode.Text = String.Empty
        txtCode.Focus()
        iLoginTime = 0
    End Sub

    ''' <summary>
    ''' Gate so one swipe, which raises many TextChanged events, posts only once; cleared after
    ''' posting and set back by SwipeCacheTime_Tick.
    ''' </summary>
    Dim canLogIn As Boolean = True
    ''' <summary>
    ''' Value used for the database lookup, read by ProcessTimeInOut and btnEditor_Click: the
    ''' filtered track data for a swipe, otherwise the trimmed typed text.
    ''' </summary>
    Dim sLogInPassword As String = ""
    ''' <summary>
    ''' Runs on every change to txtCode, including each character a swipe reader types, so track
    ''' data is checked as it arrives.
    ''' </summary>
    Private Sub txtCode_TextChanged(sender As Object, e As EventArgs) Handles txtCode.TextChanged
        If iUserTime > 0 Then
            If txtCode.Text <> "" And iLoginTime = 0 Then
                iLoginTime = 0
                txtCode.Enabled = True
            End If
        End If

        ' When CheckTrackInfo accepts the text, the code is extracted and posted at once without
        ' waiting for OK or Enter.
        If CheckTrackInfo(txtCode.Text, sTrackNum, sTrackStart, sTrackEnd, sTrackColumn, sFieldSeparator, sManualReadFr, sManualReadTo) Then
            sLogInPassword = FilterTrackInfo(txtCode.Text, sTrackNum, sTrackStart, sTrackEnd, sTrackColumn, sFieldSeparator, sManualReadFr, sManualReadTo)
            If canLogIn Then
                ' A successful post inside this call has already set iSwipeCache to 3 and started
                ' SwipeCacheTime; the lines below then set the count to 2 and disable OK and the
                ' box until the timer runs out.
                btnOK_Click(sender, e)
                btnOK.Enabled = False
                txtCode.Enabled = False
                iSwipeCache = 2
                canLogIn = False
                SwipeCacheTime.Enabled = True
            End If
        Else
            ' Typed input is used as entered, minus surrounding spaces.
            sLogInPassword = txtCode.Text.Trim
        End If
    End Sub
    ''' <summary>
    ''' The blank check uses the box text, not sLogInPassword; any exception from ProcessTimeInOut
    ''' is reported through CatchError instead of reaching the caller.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtCode.Text.Trim = "" Then
            txtCode.Focus()
            Exit Sub
        End If

        Try
            ProcessTimeInOut()
        Catch ex As Exception
            CatchError(50092, "Error Posting Record.", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the person, decides the swap, writes it, then updates the labels and timers. An
    ''' empty usercode means keypad or swipe entry based on sLogInPassword; a non-empty one is a
    ''' code matched by fingerprint. When chkLastStatus is checked, only the lookup and display
    ''' steps run and nothing is written.
    ''' </summary>
    Private Sub ProcessTimeInOut(Optional usercode As String = "")
        Dim sSQLCmd As String
        Dim cmd As SqlCommand = Nothing
        Dim sLastSwapType As String
        Dim sCurrentSwapType As String
        Dim dSwapTime As DateTime
        Dim dLastSwapDate As Date
        Dim dtActimeAttend As New DataTable

        Dim sSql As String = ""
        Dim sSQLPersonal As String = ""

        ' In type mode a swap type must be picked first, unless the tick box asks only to view the
        ' last status.
        If sTimeAttendType = "Y" And chkLastStatus.Checked = False Then
            If sCompulSwapType = "" Then
                ShowWaitDialog("Please Select Either One Swap Type.", True, "")
                Exit Sub
            End If
        End If

        If usercode = "" Then
            ' Asks for confirmation when the same entry repeats before Timer3 has cleared
            ' sLastLoginUser; answering No clears the box and stops.
            If sLastLoginUser = txtCode.Text.Trim Then
                If ShowConfirmDialog("You had Sign In/Out Just Now. Do You Want to Continue?") = DialogResult.No Then
                    txtCode.Text = ""
                    Exit Sub
                End If
            End If

            ' In password mode the entry is matched against FNBPassword after dbo.Fn_Encriptar is
            ' applied in SQL; otherwise it is matched as the employee Code. Rows come newest
            ' SwapTimeIn first, and only the first row is used.
            If sTimeAttendLoginType = "Y" Then
                sSql = " select Top 10 P.Name,A.Code,A.SwapTimeIn as LastSwapDate,A.SwapTimeOut,A.Swaptype,GetDate() as CurrentDate,IsForceOut " _
               & " from ActimeAttend A, AcPersonal P" _
               & " Where A.Code = P.Code AND P.FNBPassword =(Select dbo.Fn_Encriptar(" & stQuotedStr(sLogInPassword) & ")) AND A.IsForceOut='N'" _
               & " order by SwaptimeIn desc "
            Else
                sSql = " select Top 10 P.Name,A.Code,A.SwapTimeIn as LastSwapDate,A.SwapTimeOut,A.Swaptype,GetDate() as CurrentDate,IsForceOut " _
               & " from ActimeAttend A, AcPersonal P" _
               & " Where A.Code = P.Code AND A.Code = " & stQuotedStr(sLogInPassword) & " AND A.IsForceOut='N'" _
               & " order by SwaptimeIn desc "
            End If
        Else
            If sLastLoginUser = usercode Then
                If ShowConfirmDialog("You had Sign In/Out Just Now. Do You Want to Continue?") = DialogResult.No Then
                    txtCode.Text = ""
                    Exit Sub
                End If
            End If
            ' Fingerprint logins always look up by Code.
            sSql = " select Top 10 P.Name,A.Code,A.SwapTimeIn as LastSwapDate,A.SwapTimeOut,A.Swaptype,GetDate() as CurrentDate,IsForceOut " _
               & " from ActimeAttend A, AcPersonal P" _
               & " Where A.Code = P.Code AND A.Code = " & stQuotedStr(usercode) & " AND A.IsForceOut='N'" _
               & " order by SwaptimeIn desc "
        End If

        dtActimeAttend = OpenSql(sSql)

        ' With no attendance row, control falls to the first-time branch further down.
        If dtActimeAttend.Rows.Count > 0 Then
            With dtActimeAttend.Rows(0)
                ' Both times come from the database, so the server's GetDate sets the swap time,
                ' not the terminal clock.
                dSwapTime = .Item("CurrentDate")
                dLastSwapDate = .Item("LastSwapDate")
            End With

            ' In type mode every posting inserts a new row with the chosen type, whatever the
            ' previous row held.
            If sTimeAttendType = "Y" Then
                sCurrentSwapType = sCompulSwapType
                sSQLCmd = " Insert Into" _
                        & " AcTimeAttend(Code, SwapDate, SwapTimeIn, SwapType, LastSwapDate,CreateBy,CreateDate,EditBy,EditDate,IsSync,IsForceOut)" _
                        & " Values(@Code, @SwapDate, @SwapTime, @SwapType, @LastSwapDate, @Code, @SwapDate, @Code, @SwapDate,'N',@IsForceOut)"
                cmd = New SqlCommand(sSQLCmd, frmLogin.conn)
                cmd.Parameters.Add("@SwapTime", SqlDbType.DateTime, 4).Value = dSwapTime
                cmd.Parameters.Add("@SwapType", SqlDbType.VarChar, 20).Value = sCurrentSwapType
            Else

                ' The last row's type decides the swap. For example, a last row of OUT, WORKOUT,
                ' DINEOUT, TEAOUT or OTHEROUT with IsForceOut "N" inserts a new IN row.
                If (dtActimeAttend.Rows(0)("SwapType").ToString = "OUT" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or (dtActimeAttend.Rows(0)("SwapType").ToString = "WORKOUT" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or
                (dtActimeAttend.Rows(0)("SwapType").ToString = "DINEOUT" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or (dtActimeAttend.Rows(0)("SwapType").ToString = "TEAOUT" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or
                (dtActimeAttend.Rows(0)("SwapType").ToString = "OTHEROUT" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or (dtActimeAttend.Rows(0)("SwapType").ToString = "IN" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "Y") Then

                    sLastSwapType = "OUT"
                    sCurrentSwapType = "IN"

                    sSQLCmd = " Insert Into" _
                            & " AcTimeAttend(Code, SwapDate, SwapTimeIn, SwapType, LastSwapDate,CreateBy,CreateDate,EditBy,EditDate,IsSync,IsForceOut)" _
                            & " Values(@Code, @SwapDate, @SwapTime, @SwapType, @LastSwapDate, @Code, @SwapDate, @Code, @SwapDate,'N',@IsForceOut)"
                    cmd = New SqlCommand(sSQLCmd, frmLogin.conn)
                    cmd.Parameters.Add("@SwapTime", SqlDbType.DateTime, 4).Value = dSwapTime
                    cmd.Parameters.Add("@SwapType", SqlDbType.VarChar, 20).Value = sCurrentSwapType

                ElseIf (dtActimeAttend.Rows(0)("SwapType").ToString = "WORKIN" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or
                (dtActimeAttend.Rows(0)("SwapType").ToString = "DINEIN" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or (dtActimeAttend.Rows(0)("SwapType").ToString = "TEAIN" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or
                (dtActimeAttend.Rows(0)("SwapType").ToString = "OTHERIN" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Or (dtActimeAttend.Rows(0)("SwapType").ToString = "IN" And dtActimeAttend.Rows(0)("IsForceOut").ToString = "N") Then

                    ' A last row of IN or any of the …IN types with IsForceOut "N" closes that row
                    ' as OUT instead of inserting.
                    sLastSwapType = "IN"
                    sCurrentSwapType = "OUT"

                    ' The WHERE picks the row by Code and its own SwapTimeIn (@LastSwapDate) and
                    ' requires SwapTimeOut to be null, so a row that is already closed is never
                    ' overwritten.
                    sSQLCmd = " Update AcTimeAttend" _
                             & " Set" _
                             & " SwapTimeOut=@SwapDate,IsSync = 'N',SwapType=@Type" _
                             & " Where Code=@Code" _
                             & " And SwapTimeIn=@LastSwapDate AND IsForceOut ='N' AND SWAPTIMEOUT IS NULL"
                    cmd = New SqlCommand(sSQLCmd, frmLogin.conn)
                    cmd.Parameters.Add("@Type", SqlDbType.VarChar, 20).Value = sCurrentSwapType
                End If
            End If

            ' These parameters are shared by every branch above. SqlCommand binds them by name, so
            ' their order here does not matter. Code comes from the row found, because in password
            ' mode the entry is not the code.
            cmd.Parameters.Add("@Code", SqlDbType.VarChar, 20).Value = dtActimeAttend.Rows(0)("Code").ToString
            cmd.Parameters.Add("@SwapDate", SqlDbType.DateTime, 4).Value = dSwapTime
            cmd.Parameters.Add("@LastSwapDate", SqlDbType.DateTime, 4).Value = dLastSwapDate
            cmd.Parameters.Add("@IsForceOut", SqlDbType.VarChar, 1).Value = "N"

            ' With the tick box checked the command is built but never run, and the last-user
            ' check and Timer3 are left unchanged.
            If (chkLastStatus.Checked = False) Then
                If frmLogin.conn.State = ConnectionState.Closed Then
                    frmLogin.conn.Open()
                End If

                Try
                    cmd.ExecuteNonQuery()
                Finally
                    ' The connection is opened only if it is closed and is closed again even when
                    ' the command fails.
                    frmLogin.conn.Close()
                End Try

                lblCurrentType.Text = sCurrentSwapType

                lblCurrentTime.Text = dSwapTime.ToLongTimeString() & "," & dSwapTime.ToShortDateString

                If usercode = "" Then
                    ' Stored so an immediate repeat by the same entry triggers the confirmation
                    ' prompt.
                    sLastLoginUser = txtCode.Text.Trim
                Else
                    sLastLoginUser = usercode
                End If

                Timer3.Enabled = True
            End If

            txtCode.Text = ""
            lblName.Text = dtActimeAttend.Rows(0)("Name").ToString
            ' In type mode sLastSwapType is never set, so the Select below supplies the last-type
            ' caption.
            If dSwapTime <> dLastSwapDate Then
                lblLastType.Text = sLastSwapType
                lblLastTime.Text = dLastSwapDate.ToLongTimeString() & "," & dLastSwapDate.ToShortDateString
            End If

            'Show Last  Swap Type and Current Swap Type
            If sTimeAttendType = "Y" Then
                ' Maps the stored type codes to captions; plain "IN" or "OUT" falls to Case Else
                ' and blanks the label.
                Select Case dtActimeAttend.Rows(0)("SwapType").ToString()
                    Case "WORKIN"
                        lblLastType.Text = "Work In"
                    Case "WORKOUT"
                        lblLastType.Text = "Work Out"
                    Case "DINEIN"
                        lblLastType.Text = "Dine In"
                    Case "DINEOUT"
                        lblLastType.Text = "Dine Out"
                    Case "TEAIN"
                        lblLastType.Text = "Tea Break In"
                    Case "TEAOUT"
                        lblLastType.Text = "Tea Break Out"
                    Case "OTHERIN"
                        lblLastType.Text = "Other In"
                    Case "OTHEROUT"
                        lblLastType.Text = "Other Out"
                    Case Else
                        lblLastType.Text = ""

                End Select
                ' Every code the type buttons can set has a caption, so the raw code set above is
                ' always replaced.
                Select Case sCompulSwapType
                    Case "WORKIN"
                        lblCurrentType.Text = "Work In"
                    Case "WORKOUT"
                        lblCurrentType.Text = "Work Out"
                    Case "DINEIN"
                        lblCurrentType.Text = "Dine In"
                    Case "DINEOUT"
                        lblCurrentType.Text = "Dine Out"
                    Case "TEAIN"
                        lblCurrentType.Text = "Tea Break In"
                    Case "TEAOUT"
                        lblCurrentType.Text = "Tea Break Out"
                    Case "OTHERIN"
                        lblCurrentType.Text = "Other In"
                    Case "OTHEROUT"
                        lblCurrentType.Text = "Other Out"
                End Select
            End If


            txtCode.Focus()
            ' Timer1 shows 9 down to 0 and clears the display on the tick after that.
            iTimer = 9
            Timer1.Enabled = True

            ' Locks entry for three SwipeCacheTime ticks: the first two clear any text, and the
            ' third re-enables input.
            iSwipeCache = 3
            canLogIn = False
            SwipeCacheTime.Enabled = True
        Else
            ' No attendance row exists, so the person is looked up in AcPersonal using the same
            ' login mode, to allow a first sign-in.
            If usercode = "" Then
                If sTimeAttendLoginType = "Y" Then
                    sSQLPersonal = "Select *,GetDate() CurrentDate from AcPersonal Where FNBPassword =(Select dbo.Fn_Encriptar(" & stQuotedStr(sLogInPassword) & "))"
                Else
                    sSQLPersonal = "Select *,GetDate() CurrentDate from ACPersonal Where Code = " & stQuotedStr(sLogInPassword)
                End If
            Else
                sSQLPersonal = "Select *,GetDate() CurrentDate from ACPersonal Where Code = " & stQuotedStr(usercode)
            End If
            Dim dtPersonal As DataTable = ExecuteSQLCommand(sSQLPersonal)
            ' An unknown entry clears the display through the refresh handler and stops the
            ' countdown.
            If dtPersonal.Rows.Count = 0 Then
                btnRefresh_Click_1(Nothing, Nothing)
                ShowWaitDialog("No Record Found", True, "")
                Timer1.Enabled = False
                btnRefresh.Text = "Refresh"
                txtCode.Text = ""
                txtCode.Focus()
            Else
                If (chkLastStatus.Checked = False) Then
                    If sTimeAttendType = "Y" Then
                        ' In type mode a first record cannot be one of the OUT types.
                        If sCompulSwapType = "WORKOUT" Or sCompulSwapType = "DINEOUT" Or sCompulSwapType = "TEAOUT" Or sCompulSwapType = "OTHEROUT" Then
                            ShowWaitDialog("Invalid Swap Type For First Time Login.", True, "")
                            Exit Sub
                        End If
                    End If

                    sLastSwapType = "OUT"
                    sCurrentSwapType = "IN"
                    sSQLCmd = " Insert Into" _
                             & " AcTimeAttend(Code, SwapDate, SwapTimeIn, SwapType, LastSwapDate,CreateBy,CreateDate,EditBy,EditDate,IsSync,IsForceOut)" _
                             & " Values(@Code, @SwapDate, @SwapTime, @SwapType, @LastSwapDate, @Code, @SwapDate, @Code, @SwapDate,'N',@IsForceOut)"

                    cmd = New SqlCommand(sSQLCmd, frmLogin.conn)
                    ' The server time from the personal query fills SwapDate, SwapTime and
                    ' LastSwapDate, so all three are equal on a first row.
                    Dim dCurrentDate As Date = dtPersonal.Rows(0)("CurrentDate")
                    cmd.Parameters.Add("@SwapDate", SqlDbType.DateTime, 4).Value = dCurrentDate
                    cmd.Parameters.Add("@SwapTime", SqlDbType.DateTime, 4).Value = dCurrentDate
                    If sTimeAttendType = "Y" Then
                        cmd.Parameters.Add("@SwapType", SqlDbType.VarChar, 20).Value = sCompulSwapType
                    Else
                        cmd.Parameters.Add("@SwapType", SqlDbType.VarChar, 20).Value = "IN"
                    End If

                    cmd.Parameters.Add("@Code", SqlDbType.VarChar, 20).Value = dtPersonal.Rows(0)("Code")
                    cmd.Parameters.Add("@LastSwapDate", SqlDbType.DateTime, 4).Value = dCurrentDate
                    cmd.Parameters.Add("@IsForceOut", SqlDbType.VarChar, 1).Value = "N"
                    If cmd.Connection.State = ConnectionState.Closed Then
                        cmd.Connection.Open()
                    End If
                    Try
                    ' The labels and entry lock are set only when exactly one row is inserted.
                    ' This path sets neither sLastLoginUser nor the refresh countdown.
                    If cmd.ExecuteNonQuery = 1 Then
                        lblCurrentTime.Text = dCurrentDate
                        lblLastTime.Text = "First Time Log In"
                        lblName.Text = dtPersonal.Rows(0)("Name")
                        lblCurrentType.Text = "IN"
                        lblLastType.Text = "No Status"
                        iSwipeCache = 3
                        canLogIn = False
                        SwipeCacheTime.Enabled = True
                    End If
                    Finally
                        cmd.Connection.Close()
                    End Try
                Else
                    ' View-only mode: shows the name and marks the person as having no record,
                    ' without writing anything.
                    lblLastTime.Text = "First Time Log In"
                    lblName.Text = dtPersonal.Rows(0)("Name")
                    lblLastType.Text = "No Status"
                    txtCode.Text = ""
                    txtCode.Focus()
                End If
            End If
        End If

        ' Reached only when no earlier Exit Sub ran, so the view-only tick is cleared after each
        ' completed attempt.
        chkLastStatus.Checked = False

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        MyBase.Close()
        MyBase.Dispose()
    End Sub
    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        txtCode.Text = ""
    End Sub

    ''' <summary>
    ''' The caption shows the value before it is decremented. From 9 it shows 9 through 0 over ten
    ''' ticks; on the tenth tick iTimer becomes -1 and the refresh clears the display and stops this
    ''' timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        btnRefresh.Text = "Refresh(" & iTimer.ToString & ")"
        iTimer -= 1
        If iTimer < 0 Then
            btnRefresh.Text = "Refresh"
            btnRefresh_Click_1(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Clears the displayed result and the chosen swap type and stops the countdown; txtCode and
    ''' the tick box are left as they are.
    ''' </summary>
    Private Sub btnRefresh_Click_1(sender As Object, e As EventArgs) Handles btnRefresh.Click
        lblLastType.Text = ""
        lblLastTime.Text = ""
        lblCurrentType.Text = ""
        lblCurrentTime.Text = ""
        lblName.Text = ""
        sCompulSwapType = ""
        lblToSwap.Text = ""

        PictureBox2.Image = My.Resources.Administrator

        Timer1.Enabled = False
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Time Attendance", False)
    End Sub
    ''' <summary>
    ''' Opens the editor only for an existing employee. The check uses sLogInPassword as a Code even
    ''' when logins use passwords.
    ''' </summary>
    Private Sub btnEditor_Click(sender As Object, e As EventArgs) Handles btnEditor.Click
        If txtCode.Text = "" Then
            ShowWaitDialog("Sign In Code Cannot be Blank", True, "")
            Exit Sub
        End If

        Dim dtTable As New DataTable
        Dim sSql As String
        sSql = "Select * From AcPersonal Where Code =" & stQuotedStr(sLogInPassword)
        dtTable = OpenSql(sSql)

        If dtTable.Rows.Count > 0 Then
            frmEditTimeAttendance.ShowDialog()
        Else
            ShowWaitDialog("No Record Found", True, "")
        End If
    End Sub

    ''' <summary>
    ''' In swipe-only mode the keypad and OK are disabled, so postings come only from recognised
    ''' swipes or fingerprints.
    ''' </summary>
    Private Sub frmTimeAttendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If sSwipeOnly = "Y" Then
            btn1.Enabled = False
            btn2.Enabled = False
            btn3.Enabled = False
            btn4.Enabled = False
            btn5.Enabled = False
            btn6.Enabled = False
            btn7.Enabled = False
            btn8.Enabled = False
            btn9.Enabled = False
            btnNo.Enabled = False
            btn0.Enabled = False
            btnBackSpace.Enabled = False
            btnOK.Enabled = False
        End If

        ' When frmLogin.iRockey is 0 and stTranCount reports 500 or more, the form shows the
        ' message and closes.
        If frmLogin.iRockey = 0 Then
            If stTranCount("AcTimeAttend", "Code") >= 500 Then
                ShowWaitDialog("EVALUATION COPY - TIME ATTENDANCE TRANSACTION MORE THAN 500", True, "")
                Me.Close()
            End If
        End If

        ' The clock label starts from the server time; Timer2 then advances it.
        Dim sSql As String = "Select GetDate() As ServerDate"
        Dim dtServerTime As DataTable = OpenSql(sSql)
        lblDateTime.Text = dtServerTime.Rows(0)("ServerDate").ToString
        Timer2.Enabled = True

        txtCode.Properties.PasswordChar = "*"c

        If sTimeAttendLoginType = "Y" Then
            txtCode.Properties.NullValuePrompt = "Enter Password"
        Else
            txtCode.Properties.NullValuePrompt = "Enter User Code"
        End If

        ' The editor button stays visible only when SysModuleUser has a row for this cashier with
        ' that TranID.
        Dim dtUserModule As DataTable = OpenSql("Select * from SysModuleUser Where TranID='10062' and UserCode=" & stQuotedStr(frmLogin.sCashier))
        If dtUserModule.Rows.Count = 0 Then
            btnEditor.Visible = False
        End If

        ' Only the value "N" hides the swap-type button panel.
        If sTimeAttendType = "N" Then
            fpnlAdvMod.Visible = False
        End If

        ' The reader is initialised, opened and set to capture asynchronously, calling OnCaptured
        ' on each capture. A failure to open or start capture closes the form; a missing device
        ' only shows a message.
        If sIsEnableFingerPrint = "Y" Then
            If FingerPrintDeviceInitialise() Then
                If Not OpenReader() Then
                    Me.Close()
                End If

                If Not StartCaptureAsync(AddressOf Me.OnCaptured) Then
                    Me.Close()
                End If
            Else
                ShowWaitDialog("No FingerPrint Device is Connected, please check.", True, "")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each tick parses the label back with CDate and adds one second, so the label text must stay
    ''' in a format CDate can read.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        'Automatic Time Add 1 Second
        lblDateTime.Text = DateAdd(DateInterval.Second, 1, CDate(lblDateTime.Text)).ToString

        iSecondCount += 1

        ' Every 30 ticks the label is reset from the server, correcting drift from tick-based
        ' counting.
        If iSecondCount = 30 Then
            Dim dtServerTime As DataTable = OpenSql("Select GetDate() As ServerDate")
            lblDateTime.Text = dtServerTime.Rows(0)("ServerDate").ToString
            dtServerTime.Dispose()

            iSecondCount = 0
        End If
    End Sub

    ''' <summary>
    ''' One-shot: after one interval the last-user memory is cleared and the timer stops, so the
    ''' repeat prompt applies only within that window.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        sLastLoginUser = ""
        Timer3.Enabled = False
    End Sub

    ''' <summary>
    ''' Changing the view-only tick drops any chosen swap type and current result so they are not
    ''' posted with the wrong mode.
    ''' </summary>
    Private Sub chkLastStatus_CheckedChanged(sender As Object, e As EventArgs) Handles chkLastStatus.CheckedChanged
        lblCurrentType.Text = ""
        lblCurrentTime.Text = ""
        sCompulSwapType = ""
        lblToSwap.Text = ""

        txtCode.Focus()
    End Sub


    Private Sub frmTimeAttendance_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.E
                ' ModifierKeys must equal Control exactly, so Ctrl+Shift+E or Ctrl+Alt+B does
                ' nothing.
                If Control.ModifierKeys = Keys.Control Then
                    btnEditor_Click(sender, e)
                End If
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.F5
                btnRefresh_Click_1(sender, e)
        End Select
    End Sub


    Private Sub txtCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCode.KeyDown
        If e.KeyCode = Keys.Escape Then
            btnClose_Click(sender, e)
        End If

        ' Enter posts only when sSwipeOnly is exactly "N"; any other value leaves Enter inactive.
        If e.KeyCode = Keys.Enter And sSwipeOnly = "N" Then
            btnOK_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Each swap-type button sets the code used by ProcessTimeInOut in type mode and shows its
    ''' caption in lblToSwap.
    ''' </summary>
    Private Sub btnWorkIn_Click(sender As Object, e As EventArgs) Handles btnWorkIn.Click
        sCompulSwapType = "WORKIN"
        lblToSwap.Text = "Work In"
    End Sub

    Private Sub btnWorkOut_Click(sender As Object, e As EventArgs) Handles btnWorkOut.Click
        sCompulSwapType = "WORKOUT"
        lblToSwap.Text = "Work Out"
    End Sub

    Private Sub btnDineOut_Click(sender As Object, e As EventArgs) Handles btnDineOut.Click
        sCompulSwapType = "DINEOUT"
        lblToSwap.Text = "Dine Out"
    End Sub

    Private Sub btnDineIn_Click(sender As Object, e As EventArgs) Handles btnDineIn.Click
        sCompulSwapType = "DINEIN"
        lblToSwap.Text = "Dine In"
    End Sub

    Private Sub btnTeaBreakOut_Click(sender As Object, e As EventArgs) Handles btnTeaBreakOut.Click
        sCompulSwapType = "TEAOUT"
        lblToSwap.Text = "Tea Break Out"
    End Sub

    Private Sub btnTeaBreakIn_Click(sender As Object, e As EventArgs) Handles btnTeaBreakIn.Click
        sCompulSwapType = "TEAIN"
        lblToSwap.Text = "Tea Break IN"
    End Sub

    Private Sub btnOtherOut_Click(sender As Object, e As EventArgs) Handles btnOtherOut.Click
        sCompulSwapType = "OTHEROUT"
        lblToSwap.Text = "Other Out"
    End Sub

    Private Sub btnOtherIn_Click(sender As Object, e As EventArgs) Handles btnOtherIn.Click
        sCompulSwapType = "OTHERIN"
        lblToSwap.Text = "Other In"
    End Sub

    ''' <summary>
    ''' While the count is above zero, anything typed or swiped is cleared; when it reaches zero,
    ''' input and OK are re-enabled and canLogIn lets the next swipe post.
    ''' </summary>
    Private Sub SwipeCacheTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwipeCacheTime.Tick
        iSwipeCache -= 1
        If iSwipeCache > 0 Then
            txtCode.Text = String.Empty
        Else
            canLogIn = True
            SwipeCacheTime.Enabled = False
            btnOK.Enabled = True
            txtCode.Enabled = True
            txtCode.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Capture callback: builds one template from the capture and compares it with the prints
    ''' stored for each employee in turn. The first employee with a match is posted if
    ''' CanFingerPrint is "Y". Errors, including a failed conversion, are reported through
    ''' CatchError.
    ''' </summary>
    Public Sub OnCaptured(captureResult As DPUruNet.CaptureResult)
        Try
            ' Check capture quality and throw an error if bad.
            If Not FingerPrint.CheckCaptureResult(captureResult) Then
                Return
            End If

            'create a Fmd from the fid.  Do it here so it's only done once.
            Dim resultConversion As DPUruNet.DataResult(Of DPUruNet.Fmd) = DPUruNet.FeatureExtraction.CreateFmdFromFid(captureResult.Data, DPUruNet.Constants.Formats.Fmd.ANSI)


            ' A failed conversion flags FingerPrint.Reset and throws, and the Catch below reports
            ' it.
            If resultConversion.ResultCode <> DPUruNet.Constants.ResultCode.DP_SUCCESS Then
                FingerPrint.Reset = True
                Throw New Exception("" & resultConversion.ResultCode.ToString() & "")
            End If

            ' One query runs per employee with stored prints, and the loop stops at the first
            ' employee whose prints match.
            Dim dtEmployee As DataTable = OpenSql("Select distinct Code from AcPersonalFingerPrint")
            Dim result As Integer = Int32.MaxValue
            Dim identified As String = ""

            For Each drEmp As DataRow In dtEmployee.Rows
                Dim dtFingerPrint As DataTable = OpenSql("Select * from AcPersonalFingerPrint where code = " & stQuotedStr(drEmp("Code").ToString))

                ' Sized to the row count; every code here came from the same table, so each has at
                ' least one stored print.
                Dim availableFingerPrint(dtFingerPrint.Rows.Count - 1) As DPUruNet.Fmd

                For i As Integer = 0 To dtFingerPrint.Rows.Count - 1
                    availableFingerPrint(i) = DPUruNet.Fmd.DeserializeXml(dtFingerPrint.Rows(i).Item("FingerPrint").ToString)
                Next

                ' With result at Int32.MaxValue the threshold is CInt(2147483647 / 100000), which
                ' rounds 21474.83647 to 21475.
                Dim threshold As Integer = CInt(result * 1 / 100000)
                ' Returns up to 2 candidate indexes; any index at all counts as a match for this
                ' employee.
                Dim CompareResult As DPUruNet.IdentifyResult = DPUruNet.Comparison.Identify(resultConversion.Data, 0, availableFingerPrint, threshold, 2)
                If Not CompareResult.Indexes.Length.Equals(0) Then
                    identified = drEmp("Code").ToString
                    Exit For
                End If
            Next

            If identified <> "" Then
                ' The employee must have CanFingerPrint set to "Y" before a fingerprint posting is
                ' allowed.
                Dim dtPersonnel As DataTable = OpenSql("select 1 from Acpersonal where Code = " & stQuotedStr(identified) & " and CanFingerPrint = 'Y'")
                If dtPersonnel.Rows.Count > 0 Then
                    ProcessLoginViaFingerPrint(identified)
                Else
                    ShowWaitDialog("You are not allow to login with FingerPrint.", True, "")
                End If

            Else
                ShowWaitDialog("Fingerprint not found, Please Register to Proceed.", True, "")
            End If
        Catch ex As Exception
            CatchError(30100, ex.Message, "Finger Print Error")

        End Try

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Lets ProcessLoginViaFingerPrint call itself back on the UI thread via Invoke.
    ''' </summary>
    Private Delegate Sub dlgProcessLogin(Usercode As String)
    Public Sub ProcessLoginViaFingerPrint(Usercode As String)
        ' The capture callback may arrive off the UI thread; Invoke runs the posting on the form's
        ' thread and waits for it to finish before returning.
        If Me.InvokeRequired Then
            Dim dlg As New dlgProcessLogin(AddressOf ProcessLoginViaFingerPrint)
            Me.Invoke(dlg, New Object() {Usercode})
        Else
            ProcessTimeInOut(Usercode)
        End If
    End Sub

End Class
