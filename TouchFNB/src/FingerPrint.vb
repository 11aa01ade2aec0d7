Imports DPUruNet

''' <summary>
''' The fingerprint reader used for login, time attendance and user enrolment: finds the first
''' reader, opens it, and hands each capture to the caller's handler. Without a reader the
''' callers go on with PIN and card only.
''' </summary>
Public Module FingerPrint

    Private CurrentReader As Reader

    ''' <summary>
    ''' Set after a bad capture; the next FingerPrintDeviceInitialise takes the reader afresh.
    ''' </summary>
    Public Reset As Boolean = False

    Public Function FingerPrintDeviceInitialise() As Boolean
        Try
            If Reset AndAlso CurrentReader IsNot Nothing Then
                CurrentReader.Dispose()
                CurrentReader = Nothing
            End If
            Reset = False
            Dim readers As ReaderCollection = ReaderCollection.GetReaders()
            If readers.Count = 0 Then Return False
            CurrentReader = readers(0)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function OpenReader() As Boolean
        Return CurrentReader IsNot Nothing AndAlso CurrentReader.Open() = Constants.ResultCode.DP_SUCCESS
    End Function

    Public Function StartCaptureAsync(ByVal OnCaptured As Reader.CaptureCallback) As Boolean
        If CurrentReader Is Nothing Then Return False
        AddHandler CurrentReader.On_Captured, OnCaptured
        Return CurrentReader.CaptureAsync() = Constants.ResultCode.DP_SUCCESS
    End Function

    Public Sub CancelCaptureAndCloseReader(ByVal OnCaptured As Reader.CaptureCallback)
        If CurrentReader Is Nothing Then Exit Sub
        CurrentReader.CancelCapture()
        RemoveHandler CurrentReader.On_Captured, OnCaptured
        CurrentReader.Dispose()
        CurrentReader = Nothing
    End Sub

    ''' <summary>
    ''' A capture is used only when it holds data of good quality; a failed capture also marks the
    ''' reader for Reset.
    ''' </summary>
    Public Function CheckCaptureResult(ByVal captureResult As CaptureResult) As Boolean
        If captureResult.Data Is Nothing OrElse captureResult.ResultCode <> Constants.ResultCode.DP_SUCCESS Then
            Reset = True
            Return False
        End If
        Return captureResult.Quality = Constants.CaptureQuality.DP_QUALITY_GOOD
    End Function

    ''' <summary>
    ''' Turns an 8-bit grey image into a picture.
    ''' </summary>
    Public Function CreateBitmap(ByVal bytes As Byte(), ByVal width As Integer, ByVal height As Integer) As Bitmap
        Dim bmp As New Bitmap(width, height)
        For y As Integer = 0 To height - 1
            For x As Integer = 0 To width - 1
                Dim g As Integer = bytes(y * width + x)
                bmp.SetPixel(x, y, Color.FromArgb(g, g, g))
            Next
        Next
        Return bmp
    End Function

End Module
