Public Class frmSwapCard
    Dim iCount As Integer
    Dim sCardNo As String
    Dim iTypeDeposit As Integer
    Dim CardNum(5) As String
    ''' <summary>
    ''' Gate for txtCardNo_TextChanged: it is cleared after one successful read so later text
    ''' changes, including the Clear call below, are ignored until Timer1 ticks.
    ''' </summary>
    Dim canRead As Boolean = True
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The custom theme colours are applied only when the system theme is not "Default";
        ' otherwise the designer colours stay.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub LoadCustomTheme()
        PanelHeader.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnCancel.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
    End Sub

    ''' <summary>
    ''' Stores the deposit type, then blocks in ShowDialog until the form is disposed by the cancel
    ''' button or by Timer1.
    ''' </summary>
    Public Sub CallSwapCard(ByVal iType As Integer)
        iTypeDeposit = iType
        Me.ShowDialog()
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Fires once after a successful read: it re-arms reading, stops itself and closes the dialog,
    ''' which returns control to the CallSwapCard caller.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        canRead = True
        Timer1.Enabled = False

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on every change to the swipe text and only acts once CheckCreditCardInfo accepts the
    ''' text as a complete track using the configured start, end and separator characters.
    ''' </summary>
    Private Sub txtCardNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCardNo.TextChanged
        If canRead = False Then
            Exit Sub
        End If

        Dim CardName As String = String.Empty

        Try
            If FuncLib.CheckCreditCardInfo(txtCardNo.Text, DefaultSetting.sCreditCardStart, DefaultSetting.sCreditCardEnd, DefaultSetting.sCardNameChar, DefaultSetting.sCardNumChar) Then
                If DefaultSetting.IsMaskCardNum = "Y" Then
                    CardNum = FuncLib.FilterCreditCardInfo(txtCardNo.Text, DefaultSetting.sCreditCardStart, DefaultSetting.sCreditCardEnd, DefaultSetting.sCardNameChar, DefaultSetting.sCardNumChar, True)
                Else
                    CardNum = FuncLib.FilterCreditCardInfo(txtCardNo.Text, DefaultSetting.sCreditCardStart, DefaultSetting.sCreditCardEnd, DefaultSetting.sCardNameChar, DefaultSetting.sCardNumChar, False)
                End If

                ' canRead is cleared before txtCardNo.Clear() so the TextChanged event raised by
                ' clearing returns at once instead of parsing an empty string.
                canRead = False
                Timer1.Enabled = True
                If CardNum(0) <> String.Empty And DefaultSetting.IsMaskCardNum = "Y" Then
                    txtCardNo.Clear()
                    txtCardNo.Focus()

                    ' CardNum(0) carries one leading character before the digits, so Substring(1,
                    ' 16) skips it. For "B4111111111111111" (length 17) the Tag becomes
                    ' "4111111111111111" and the masked text becomes "************1111" from
                    ' indices 13 to 16.
                    If CardNum(0).Length >= 17 Then
                        frmPayment.txtCardNo.Text = "************" + CardNum(0).Substring(13, 4)
                        frmPayment.txtCardNo.Tag = CardNum(0).Substring(1, 16)
                        frmPayment.txtCardNo2.Text = "************" + CardNum(0).Substring(13, 4)
                        frmPayment.txtCardNo2.Tag = CardNum(0).Substring(1, 16)
                    Else
                        frmPayment.txtCardNo.Text = "************" + CardNum(0).Substring(13, 3)
                        frmPayment.txtCardNo.Tag = CardNum(0).Substring(1, 15)
                        frmPayment.txtCardNo2.Text = "************" + CardNum(0).Substring(13, 3)
                        frmPayment.txtCardNo2.Tag = CardNum(0).Substring(1, 15)
                    End If


                ElseIf CardNum(0) <> String.Empty And DefaultSetting.IsMaskCardNum = "N" Then
                    txtCardNo.Clear()
                    txtCardNo.Focus()

                    ' The unmasked branch shows the same digit span that the masked branch stores
                    ' only in Tag.
                    If CardNum(0).Length >= 17 Then
                        frmPayment.txtCardNo.Text = CardNum(0).Substring(1, 16)
                        frmPayment.txtCardNo.Tag = CardNum(0).Substring(1, 16)
                        frmPayment.txtCardNo2.Text = CardNum(0).Substring(1, 16)
                        frmPayment.txtCardNo2.Tag = CardNum(0).Substring(1, 16)
                    Else
                        frmPayment.txtCardNo.Text = CardNum(0).Substring(1, 15)
                        frmPayment.txtCardNo.Tag = CardNum(0).Substring(1, 15)
                        frmPayment.txtCardNo2.Text = CardNum(0).Substring(1, 15)
                        frmPayment.txtCardNo2.Tag = CardNum(0).Substring(1, 15)
                    End If

                End If

                Dim invalidChars() As Char = {"0"c, "1"c, "2"c, "3"c, "4"c, "5"c, "6"c, "7"c, "8"c, "9"c}
                ' Entries after index 0 that contain no digit are treated as name parts and joined
                ' with spaces. For example, {..., "SMITH", "JOHN "} gives " SMITH JOHN", with a
                ' leading space.
                For i As Integer = 1 To CardNum.Length - 1
                    If (CardNum(i) <> String.Empty Or CardNum(i) <> "") And Not String.IsNullOrEmpty(CardNum(i)) Then
                        If (CardNum(i).IndexOfAny(invalidChars) = -1) Then
                            CardName = CardName + " " + CardNum(i).Trim
                        End If
                    End If

                Next
                frmPayment.CardName = CardName
            End If

            ' This runs even when the swipe check fails, so txtCardNo2 keeps only digits and
            ' periods, and masking asterisks are removed from it.
            frmPayment.txtCardNo2.Text = System.Text.RegularExpressions.Regex.Replace(frmPayment.txtCardNo2.Text, "[^0-9.]", "")

            ' The second card field is locked once it holds any digits.
            If frmPayment.txtCardNo2.Text <> "" Then
                frmPayment.txtCardNo2.Enabled = False
            End If

            frmPayment.txtApprovalCode2.Select()
        Catch ex As Exception
            ' A read or parse exception is reported through CatchError with code 60011, and the
            ' dialog stays open.
            Call FuncLib.CatchError(60011, "Error while reading Magetic Card!", ex.ToString)
        End Try
    End Sub


    Private Sub frmSwapCard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The timer starts disabled so the dialog closes itself only after a successful read.
        Timer1.Enabled = False
    End Sub
End Class
