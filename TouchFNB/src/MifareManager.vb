' Reads and writes stored-value balances on Mifare cards through a TELNOTIX PR500 reader, and
' keeps the last card read in fields so a later write can use it. InitMifare must run first to
' open the reader on a COM port taken from settings. ReadCard parses the reader's 22-character
' reply into card number, type and value, and rejects cards listed as blocked in the database.
' WriteCardValue adds an amount to the value from the last read and writes the new balance to the
' card, retrying when the reply is empty. It shows progress on frmMifareProcess and, on success,
' appends a transaction row to frmPayment's dataset.
Imports TELNOTIX

Public Class MifareManager
    Private Shared FInstance As MifareManager
    Private Shared MifarePr500 As PR500

    ''' <summary>
    ''' Raw 22-character reply from the last good read, kept so WriteCardValue can record the card's
    ''' data as it was before the write.
    ''' </summary>
    Private Shared MifareData As String
    Public MifareCardNo As String
    Private Shared MifareCardType As String
    Public MifareCardValue As Decimal
    Public MifareCardBlocked As Boolean
    ''' <summary>
    ''' Creates the single shared object on the first call and returns that same object on every
    ''' later call.
    ''' </summary>
    Public Shared Function Instance() As MifareManager
        'Attempt to use Singleton design pattern.
        If FInstance Is Nothing Then
            FInstance = New MifareManager
        End If
        Return FInstance
    End Function
    Public Sub InitMifare()
        Dim iCom As Integer
        ' A four-character name such as "COM3" takes its fourth character as the port number,
        ' giving 3. Any other length, including "COM10", falls back to port 1.
        If DefaultSetting.sMifareComportName.Length = 4 Then
            iCom = CInt(DefaultSetting.sMifareComportName.Substring(3, 1))
        Else
            iCom = 1
        End If
        MifarePr500 = New TELNOTIX.PR500(iCom)
    End Sub
    Public Function ReadCard() As Boolean
        ' The module check only applies when the license is activated, so an unactivated install
        ' skips it.
        If SmartLicenseInfo.Instance.IsActivated Then
            If SmartLicenseReader.Instance.POS_MIFARE_Integration = False Then
                ShowWaitDialog("License Not Found for MIFARE Module, Process Abort", True, "")
                Return False
            End If
        End If
        Try
            Dim rtn As String = MifarePr500.ReadCardDetails
            MifareCardBlocked = False
            ' A reply of "FAILURE" in any letter case, or of any length other than 22, clears
            ' every card field so stale values cannot reach a later write.
            If rtn.ToUpper = "FAILURE" Or rtn.Length <> 22 Then
                MifareData = ""
                MifareCardNo = ""
                MifareCardType = ""
                MifareCardValue = 0
                CustomerDisplay("Read Card Failed", "")
                Return False
            Else
                MifareData = rtn
                MifareCardNo = rtn.Substring(0, 10)
                'check is card banded. 
                If CheckBlockMifareCard(MifareCardNo) Then
                    MifareCardBlocked = True
                    ShowWaitDialog("This Card - " & MifareCardNo & " Already Blocked. Process Abort!", True, "")
                    CustomerDisplay(MifareCardNo, "Card Blocked")
                    MifareData = ""
                    MifareCardNo = ""
                    MifareCardType = ""
                    MifareCardValue = 0
                    Return False
                End If
                ' Reply layout: characters 0-9 are the card number, 10-13 the type, 14-19 whole
                ' units and 20-21 hundredths. For example, "000123" followed by "45" gives 123 +
                ' 45/100 = 123.45.
                MifareCardType = rtn.Substring(10, 4)
                MifareCardValue = CDec(rtn.Substring(14, 6)) + (CDec(rtn.Substring(20, 2)) / 100)
                CustomerDisplay(MifareCardNo, "Balance:" + FormatNumber(MifareCardValue, 2).ToString)
                Return True
            End If
        Catch ex As Exception
            CustomerDisplay("Read Card Failed", "")
            CatchError(90900, "Failed to Read Mifare Card", ex.Message)
            ' Leaving here returns the default False after logging, without clearing the card
            ' fields.
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' dTrxValue is added to the card's value, so a negative amount deducts. The method depends on
    ''' ReadCard having set MifareCardNo and MifareCardValue, and it returns False when the license
    ''' check stops it.
    ''' </summary>
    Public Function WriteCardValue(ByVal dTrxValue As Decimal, sMifareTrxType As String, sDocNo As String) As Boolean
        Dim sResult As String
        If SmartLicenseInfo.Instance.IsActivated Then
            If SmartLicenseReader.Instance.POS_MIFARE_Integration = False Then
                ShowWaitDialog("License Not Found for MIFARE Module, Process Abort", True, "")
                Exit Function
            End If
        End If
        Try
            frmMifareProcess.Show()
            frmMifareProcess.TopMost = True
            frmMifareProcess.Cursor = Cursors.WaitCursor
            frmMifareProcess.lblProcess.Text = "Processing Card...... Please Wait."
            frmMifareProcess.lblCardNo.Text = MifareCardNo.ToString
            frmMifareProcess.lblCardBalance.Text = FormatNumber(MifareCardValue, 2)
            Application.DoEvents()
            Dim dCardBalance As Decimal
            ' FormatNumber rounds the sum to two decimals as a string, which is converted back to
            ' Decimal; for example, 50 + (-12.5) gives 37.50.
            dCardBalance = FormatNumber(MifareCardValue + dTrxValue, 2, TriState.True)
            Dim sOriginalMifareData As String
            Dim dOriginalCardValue As Decimal

            ' Snapshot taken before the write, so the transaction row can record the card's data
            ' and value before the change.
            sOriginalMifareData = MifareData
            dOriginalCardValue = MifareCardValue

            sResult = MifarePr500.WriteCardDetails(dCardBalance.ToString, MifareCardNo.ToString, DefaultSetting.MifareSiteCode)
            ' An empty reply triggers up to ten more attempts that stop at the first non-empty
            ' reply, so the card is written at most eleven times.
            If sResult = "" Then
                For i = 0 To 9
                    sResult = MifarePr500.WriteCardDetails(dCardBalance.ToString, MifareCardNo.ToString, DefaultSetting.MifareSiteCode)
                    If sResult <> "" Then
                        Exit For
                    End If
                Next
            End If
            ' A write only counts as successful when the reply is 22 characters long; that reply
            ' is then stored as the card's updated data.
            If sResult.ToUpper.Contains("failed") Or sResult.Length <> 22 Then
                frmMifareProcess.Dispose()
                MsgBox("Failed to Write to Card, Please Contact System Administrator", MsgBoxStyle.Exclamation, "Card Failure")
                CustomerDisplay("Processing", "Card Failed")
                Return False
            Else
                frmMifareProcess.lblProcess.Text = "Card Updated. Process Payment..."
                frmMifareProcess.lblCardBalance.Text = FormatNumber(dCardBalance, 2)
                CustomerDisplay("Balance:" + FormatNumber(dCardBalance, 2).ToString, "")
                Application.DoEvents()
                'add to acCSMMifareTrx
                AddMifareRecord(sDocNo, sMifareTrxType, dTrxValue, sOriginalMifareData, dOriginalCardValue, sResult, dCardBalance)
                Return True
            End If

        Catch ex As Exception
            CustomerDisplay("Processing", "Card Failed")
            CatchError(90901, "Fail to Write Mifare Card", ex.Message)
            frmMifareProcess.Dispose()
        Finally
            frmMifareProcess.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The card number comes from the MifareCardNo field rather than a parameter, so it is the
    ''' number from the last ReadCard.
    ''' </summary>
    Private Sub AddMifareRecord(sDocNo As String, ByVal sMifareTrxType As String, ByVal dTrxValue As Decimal, ByVal sOriginalMifareData As String, ByVal dOriginalCardValue As Decimal, ByVal sWriteResult As String, ByVal dCardBalance As Decimal)
        Dim SRow As DataRow
        SRow = frmPayment.FNBDataSet.AcCSMMifareTrx.NewRow
        SRow.BeginEdit()
        SRow.Item("DocumentNo") = sDocNo
        SRow.Item("MifareTrxType") = sMifareTrxType
        SRow.Item("MifareCardNo") = MifareCardNo
        SRow.Item("MifareOpenValue") = dOriginalCardValue
        SRow.Item("MifareOriginalDataValue") = sOriginalMifareData
        SRow.Item("MifareValue") = dTrxValue
        SRow.Item("MifareUpdatedDataValue") = sWriteResult
        SRow.Item("MifareBalanceValue") = dCardBalance
        SRow.EndEdit()
        frmPayment.FNBDataSet.AcCSMMifareTrx.Rows.Add(SRow)
    End Sub
    Private Function CheckBlockMifareCard(sCardNo As String) As Boolean
        Try
            Dim SDt As DataTable
            ' The card number is passed through stQuotedStr before it is put into the SQL, and
            ' only rows with IsBlock='Y' count as blocked.
            SDt = OpenSql("Select CardNo from AcMIFARECardBlockAs where Cardno = " & stQuotedStr(sCardNo) & " and IsBlock='Y'")
            If SDt.Rows.Count <> 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            CatchError(90902, "Error Reading Mifare Block Card Table", ex.Message)
            ' On a query error the function returns False, so the card is treated as not blocked.
            Exit Function
        End Try
    End Function
End Class
