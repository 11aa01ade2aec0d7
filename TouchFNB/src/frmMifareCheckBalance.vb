''' <summary>
''' Shows a Mifare card's number and balance by reading the card through the shared
''' MifareManager.Instance, once when the form loads and again each time Check Now is clicked. Both
''' handlers call InitMifare before ReadCard. On success they fill the two labels from the
''' instance's card fields. On failure they clear the labels and prompt the user to place the card,
''' unless the card is flagged as blocked. Any exception is passed to CatchError so it does not
''' escape the handler.
''' </summary>
Public Class frmMifareCheckBalance


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Disposing the form closes it.
        MyBase.Dispose()
    End Sub

    Private Sub btnCheckNow_Click(sender As Object, e As EventArgs) Handles btnCheckNow.Click
        Try
        Dim mifareCard As New MifareManager
        MifareManager.Instance.InitMifare()

        If Not MifareManager.Instance.ReadCard() Then
            Me.lblCardBalance.Text = ""
            Me.lblCardNo.Text = ""
            ' A blocked card leaves the labels empty and skips the retry prompt.
            If MifareManager.Instance.MifareCardBlocked Then
                Exit Sub
            End If
            ShowWaitDialog("Fail to Read Mifare Card, Please Place the Card on the Device and Retry", True, "")
        Else
            ' Hides the error label that the load handler shows when its first read fails.
            lblError.Visible = False
            ' A balance of 12.5 shows as 12.50.
            Me.lblCardBalance.Text = FormatNumber(MifareManager.Instance.MifareCardValue, 2).ToString
            Me.lblCardNo.Text = MifareManager.Instance.MifareCardNo

        End If
        Catch ex As Exception
            CatchError(10231, "Kindly Contact Vendor for the Right Dll Version", ex.Message)
        End Try
    End Sub

    Private Sub frmMifareCheckBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim mifareCard As New MifareManager
            MifareManager.Instance.InitMifare()

            If Not MifareManager.Instance.ReadCard() Then
                Me.lblError.Visible = True
                Me.lblCardBalance.Text = ""
                Me.lblCardNo.Text = ""
                If MifareManager.Instance.MifareCardBlocked Then
                    Exit Sub
                End If
                ShowWaitDialog("Fail to Read Mifare Card, Please Place the Card on the Device and Retry", True, "")
            Else
                Me.lblCardBalance.Text = FormatNumber(MifareManager.Instance.MifareCardValue, 2).ToString
                Me.lblCardNo.Text = MifareManager.Instance.MifareCardNo

            End If
        Catch ex As Exception
            CatchError(10231, "Kindly Contact Vendor for the Right Dll Version", ex.Message)
        End Try
    End Sub
End Class
