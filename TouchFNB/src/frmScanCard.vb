Imports FarmList.Reader
Public Class frmScanCard

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Filled by the card reads in read mode and passed to the payment form.
    ''' </summary>
    Dim miFareCardNo As String = String.Empty
    Dim miFareCardValue As String = String.Empty
    Dim frmPayment As frmPayment
    ''' <summary>
    ''' True only when built with a payment form, which selects read mode in repeatTimer_Tick.
    ''' </summary>
    Dim isRead As Boolean = False
    Dim balanceToWrite As Double = 0

    Public Sub New(ByVal frm As frmPayment)
        InitializeComponent()
        Me.frmPayment = frm
        isRead = True
    End Sub
    ''' <summary>
    ''' Write mode: isRead stays False, so each scan writes this balance to the card.
    ''' </summary>
    Public Sub New(ByVal bal As Double)
        InitializeComponent()
        balanceToWrite = bal
    End Sub

    Private Sub frmScanCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Time's ticks show chkScan and keep re-enabling repeatTimer, which does the actual card
        ' work.
        Time.Enabled = True
    End Sub

    Private Sub Time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Time.Tick
        chkScan.Visible = True
        repeatTimer.Enabled = True
        If chkScan.Checked = True Then
            ' The OK result is set before disposing, so the caller learns that a scan succeeded.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Dispose()
        End If
    End Sub

    Private Sub repeatTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles repeatTimer.Tick
        ' Each tick makes a new reader and tries the whole sequence once. A failed step usually
        ' disables repeatTimer, but the next Time tick turns it back on, so scanning retries until
        ' it succeeds or is cancelled.
        Dim reader As New ACR120U()
        Dim reportStr As String = String.Empty
        If isRead Then
            If reader.connectToPWD(0) Then
                If reader.selectCard(reportStr) Then
                    If reader.LoginCard(10) Then
                        ' The card number comes from area 41 and, further down, the stored value
                        ' from area 36.
                        If reader.readCard(41, miFareCardNo) Then
                            ' Only members flagged active qualify. stQuotedStr quotes the card
                            ' number for the SQL text.
                            Dim sqlString As String = "Select * from Vloy_mt_Member where NonActive='False' and CardNo=" & stQuotedStr(miFareCardNo)

                            Dim dtb As DataTable = OpenSql(sqlString)
                            If dtb.Rows.Count = 0 Then
                                ' Both timers stop while the message is shown, so no further reads
                                ' start during it. Restarting Time then re-enables repeatTimer on
                                ' its next tick.
                                repeatTimer.Enabled = False
                                Time.Enabled = False
                                ShowConfirmDialog("The MiFare card is inactive or do not exist at all.")
                                Time.Enabled = True
                                Return
                            End If
                            ' If this login fails nothing is shown and repeatTimer stays on, so
                            ' the next tick starts over.
                            If reader.LoginCard(9) Then

                                'Read Card Value
                                If reader.readCard(36, miFareCardValue) Then
                                    frmPayment.curCardValue = miFareCardValue

                                    frmPayment.txtCardNo2.Text = miFareCardNo


                                    ' The amount is disPec percent of the total. For example,
                                    ' disPec 10 and a total of 50 give 0.1 × 50 = 5.
                                    frmPayment.txtPaymentAmount.Text = Convert.ToDouble(frmPayment.disPec / 100) * frmPayment.lblTotal.Text
                                    ' The checked box signals success, and Time_Tick then closes
                                    ' the form with OK.
                                    chkScan.Checked = True

                                Else
                                    ' Whatever the answer, this tick ends with repeatTimer still
                                    ' enabled, so the read is retried.
                                    If ShowConfirmDialog("The MiFare card is failed to read") = Windows.Forms.DialogResult.Yes Then

                                        Return
                                    End If
                                End If
                            End If
                        Else
                            repeatTimer.Enabled = False
                        End If
                    Else
                        repeatTimer.Enabled = False
                    End If
                Else
                    repeatTimer.Enabled = False
                End If
            Else
                repeatTimer.Enabled = False
            End If
        Else
            If reader.connectToPWD(0) Then
                If reader.selectCard(reportStr) Then
                    If reader.LoginCard(9) Then
                        ' The balance goes to area 36, the same area read as the card value in
                        ' read mode.
                        If reader.writeCard(36, balanceToWrite.ToString) Then
                            ' The date and time come from two separate Now calls, then go to areas
                            ' 37 and 38.
                            Dim dt As String = Now.ToShortDateString
                            Dim tm As String = Now.ToShortTimeString
                            If reader.writeCard(37, dt) Then
                                If reader.writeCard(38, tm) Then
                                    chkScan.Checked = True
                                Else
                                    repeatTimer.Enabled = False
                                End If
                            Else
                                repeatTimer.Enabled = False
                            End If
                        Else
                            repeatTimer.Enabled = False
                        End If
                    Else
                        repeatTimer.Enabled = False
                    End If
                Else
                    repeatTimer.Enabled = False
                End If
            Else
                repeatTimer.Enabled = False
            End If
        End If
    End Sub
End Class
