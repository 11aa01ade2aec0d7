''' <summary>
''' Shows a payment QR code decoded from a Base64 string, with a 120-second countdown. In SearchMode
''' 1 the caller sets Base64String before showing the form; in SearchMode 2 the image and the amount
''' are read from frmPayment on load. Timer1 fires once to set the cancel panel's visibility. Timer2
''' counts down and disposes the form when time runs out, notifying frmDisplay2 only in mode 2.
''' </summary>
Public Class frmSppQRPay
    Public Property SearchMode As Integer = 1
    Public Property Base64String As String
    Public oBaseForm As frmDisplay2 = Nothing
    ''' <summary>
    ''' Milliseconds left; Timer2 subtracts 1000 per tick, so 120000 gives 120 ticks, about two
    ''' minutes.
    ''' </summary>
    Public RemainingTime As Integer = 120000

    Private Sub frmSppQRPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        plbtnCancelOnShow.Visible = False
        ' Both timers tick every second and are started only after the QR code has been loaded.
        Timer1.Interval = 1000
        Timer2.Interval = 1000

        ' Check the SearchMode and load QR code based on the mode
        If SearchMode = 1 Then
            LoadQRCode()
        ElseIf SearchMode = 2 Then
            Base64String = frmPayment.sQRImageBase64
            lblTotal.Text = frmPayment.txtPaymentAmount.Text
            LoadQRCode()
        End If

        Timer1.Start()
        Timer2.Start()
    End Sub

    ' Method to load the QR code from Base64String
    Private Sub LoadQRCode()
        If Not String.IsNullOrEmpty(Base64String) Then
            Dim qrImage As Image = Base64ToImage(Base64String)
            If qrImage IsNot Nothing Then
                PictureBox1.Image = qrImage
            Else
                ' After a decode failure Base64ToImage has already clicked Cancel, so this message
                ' follows the form's closing.
                FuncLib.ShowWaitDialog("Failed to load QR code image.", True, "")
            End If
        Else
            FuncLib.ShowWaitDialog("No QR code data received.", True, "")
        End If
    End Sub

    ''' <summary>
    ''' Runs once: after the first second the cancel panel is shown in mode 1 and kept hidden in
    ''' mode 2, then the timer stops.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If SearchMode = 1 Then
            plbtnCancelOnShow.Visible = True
        ElseIf SearchMode = 2 Then
            plbtnCancelOnShow.Visible = False
        End If

        Timer1.Stop()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        RemainingTime -= 1000
        If SearchMode = 2 then
            ' Dividing with / gives seconds, for example 119 for 119000; any mode other than 1 or
            ' 2 leaves the label unchanged.
            Label2.Text = "Time to complete payment : " & (RemainingTime / 1000).ToString() & " sec"
        ElseIf SearchMode = 1 then
            Label2.Text = "Time to complete payment : " & (RemainingTime / 1000).ToString() & " sec"
        End If

        If RemainingTime <= 0 Then
            Timer2.Stop()
            ' The form is disposed before QRTimerEnded is called, so frmDisplay2 is notified after
            ' this form is gone.
            Dispose()
            If SearchMode = 2 Then
                frmDisplay2.QRTimerEnded()
            End If

        End If    
    End Sub

    ' Method to convert Base64 string to Image
    Private Function Base64ToImage(base64String As String) As Image
        ' A malformed Base64 string or unreadable image data lands in the Catch, which clicks
        ' Cancel to close the form and then returns Nothing.
        Try
            Dim bytes As Byte() = Convert.FromBase64String(base64String)
            Using ms As New System.IO.MemoryStream(bytes)
                Return Image.FromStream(ms)
            End Using
        Catch ex As Exception
            Console.WriteLine("Error converting Base64 to image: " & ex.Message)
            btnCancel.PerformClick()
        End Try
        Return Nothing
    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' bIsManualCloseQRForm is True only while CLoseQRForm runs and this form is disposed, then
        ' it is reset to False.
        frmDisplay2.bIsManualCloseQRForm = True
        frmDisplay2.CLoseQRForm()
        Me.Dispose()
        frmDisplay2.bIsManualCloseQRForm = False
    End Sub
End Class
