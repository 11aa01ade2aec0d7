' Stand-in for the DigitalPersona U.are.U fingerprint reader SDK (DPUruNet). A device is not rebuilt here: no reader
' is present unless a run or a test attaches one to ReaderCollection.Attached and hands it captures. Templates (Fmd)
' are the captured image bytes, and two templates match when they are the same bytes. It holds only what TouchFNB
' uses; it is not the vendor's library.
Namespace DPUruNet

    Public Class Constants
        Public Enum ResultCode
            DP_SUCCESS
            DP_DEVICE_FAILURE
            DP_NO_DATA
            DP_INVALID_PARAMETER
        End Enum

        Public Enum CaptureQuality
            DP_QUALITY_GOOD
            DP_QUALITY_CANCELED
            DP_QUALITY_NO_FINGER
        End Enum

        Public Class Formats
            Public Enum Fmd
                ANSI
                ISO
            End Enum

            Public Enum Fid
                ANSI
                ISO
            End Enum
        End Class
    End Class

    ''' <summary>A fingerprint image as captured: one view per finger image.</summary>
    Public Class Fid
        Public Class Fiv
            Public Property RawImage As Byte()
            Public Property Width As Integer
            Public Property Height As Integer
        End Class

        Public ReadOnly Property Views As New List(Of Fiv)
    End Class

    ''' <summary>A fingerprint template.</summary>
    Public Class Fmd
        Public Property Format As Constants.Formats.Fmd
        Public Property Bytes As Byte()

        Public Shared Function SerializeXml(fmd As Fmd) As String
            Return New XElement("Fmd", New XAttribute("Format", fmd.Format.ToString()), Convert.ToBase64String(fmd.Bytes)).ToString()
        End Function

        Public Shared Function DeserializeXml(xml As String) As Fmd
            Dim element = XElement.Parse(xml)
            Return New Fmd With {.Format = CType([Enum].Parse(GetType(Constants.Formats.Fmd), element.@Format), Constants.Formats.Fmd),
                                 .Bytes = Convert.FromBase64String(element.Value)}
        End Function
    End Class

    Public Class DataResult(Of T)
        Public Property ResultCode As Constants.ResultCode
        Public Property Data As T
    End Class

    Public Class CaptureResult
        Public Property ResultCode As Constants.ResultCode
        Public Property Quality As Constants.CaptureQuality
        Public Property Data As Fid
    End Class

    Public Class IdentifyResult
        Public Property ResultCode As Constants.ResultCode
        ''' <summary>For each match, the index of the matching candidate (and its view).</summary>
        Public Property Indexes As Integer()()
    End Class

    Public Class FeatureExtraction
        ''' <summary>The template of a capture: the bytes of its first view. A capture with no image gives DP_NO_DATA.</summary>
        Public Shared Function CreateFmdFromFid(fid As Fid, format As Constants.Formats.Fmd) As DataResult(Of Fmd)
            If fid Is Nothing OrElse fid.Views.Count = 0 OrElse fid.Views(0).RawImage Is Nothing Then
                Return New DataResult(Of Fmd) With {.ResultCode = Constants.ResultCode.DP_NO_DATA}
            End If
            Return New DataResult(Of Fmd) With {.ResultCode = Constants.ResultCode.DP_SUCCESS,
                                               .Data = New Fmd With {.Format = format, .Bytes = fid.Views(0).RawImage}}
        End Function
    End Class

    Public Class Comparison
        ''' <summary>The candidates that match the probe, at most candidateCount of them; a match is the same template bytes.</summary>
        Public Shared Function Identify(probe As Fmd, probeView As Integer, candidates As Fmd(), thresholdScore As Integer, candidateCount As Integer) As IdentifyResult
            Dim found As New List(Of Integer())
            For i As Integer = 0 To candidates.Length - 1
                If found.Count >= candidateCount Then Exit For
                If candidates(i) IsNot Nothing AndAlso probe IsNot Nothing AndAlso candidates(i).Bytes.SequenceEqual(probe.Bytes) Then found.Add(New Integer() {i, 0})
            Next
            Return New IdentifyResult With {.ResultCode = Constants.ResultCode.DP_SUCCESS, .Indexes = found.ToArray()}
        End Function
    End Class

    ''' <summary>A fingerprint reader. None is present unless one is attached to ReaderCollection.Attached.</summary>
    Public Class Reader
        Implements IDisposable

        Private mOpen As Boolean
        Private mCapturing As Boolean

        Public Delegate Sub CaptureCallback(result As CaptureResult)
        Public Event On_Captured As CaptureCallback

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        Public Function Open() As Constants.ResultCode
            mOpen = True
            Return Constants.ResultCode.DP_SUCCESS
        End Function

        Public Function CaptureAsync() As Constants.ResultCode
            If Not mOpen Then Return Constants.ResultCode.DP_DEVICE_FAILURE
            mCapturing = True
            Return Constants.ResultCode.DP_SUCCESS
        End Function

        Public Function CancelCapture() As Constants.ResultCode
            mCapturing = False
            Return Constants.ResultCode.DP_SUCCESS
        End Function

        ''' <summary>A finger placed on the reader: the capture goes to On_Captured while capturing.</summary>
        Public Sub Capture(image As Fid)
            If Not mCapturing Then Return
            RaiseEvent On_Captured(New CaptureResult With {.ResultCode = Constants.ResultCode.DP_SUCCESS,
                                                          .Quality = Constants.CaptureQuality.DP_QUALITY_GOOD, .Data = image})
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            mCapturing = False
            mOpen = False
        End Sub
    End Class

    Public Class ReaderCollection
        Inherits List(Of Reader)

        ''' <summary>The readers present; empty unless a run or a test attaches one.</summary>
        Public Shared ReadOnly Property Attached As New List(Of Reader)

        Public Shared Function GetReaders() As ReaderCollection
            Dim readers As New ReaderCollection
            readers.AddRange(Attached)
            Return readers
        End Function
    End Class

End Namespace
