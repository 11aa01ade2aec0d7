' Stand-in for the MyKad ID-card reader library (RockeyMyKad.Kad). A device is not rebuilt here: no card reader is
' present unless a run or a test attaches one to Kad.Readers, with the fields of the card it holds.
' It holds only what TouchFNB uses; it is not the vendor's library.
Namespace RockeyMyKad

    Public Class Kad
        ''' <summary>The smart-card service's answer when no reader is attached.</summary>
        Public Const SCARD_E_NO_READERS_AVAILABLE As Integer = &H8010002E

        ''' <summary>The readers present, by name, each with the fields (Name, IC, DOB, Gender, Race, Address1..4, City, Postcode, State) of the card in it; Nothing when it holds no card.</summary>
        Public Shared ReadOnly Property Readers As New Dictionary(Of String, Dictionary(Of String, String))

        Private mCard As Dictionary(Of String, String)

        ''' <summary>The names of the readers present; 0, or SCARD_E_NO_READERS_AVAILABLE when there is none.</summary>
        Public Function GetReaders(ByRef devices As Char()()) As Integer
            devices = Readers.Keys.Select(Function(name) name.ToCharArray()).ToArray()
            Return If(devices.Length = 0, SCARD_E_NO_READERS_AVAILABLE, 0)
        End Function

        ''' <summary>True when the reader is present and holds a card.</summary>
        Public Function SelectReader(readerName As String) As Boolean
            mCard = Nothing
            If readerName Is Nothing OrElse Not Readers.ContainsKey(readerName) Then Return False
            mCard = Readers(readerName)
            Return mCard IsNot Nothing
        End Function

        ''' <summary>One field of the card in the selected reader; "" when there is none.</summary>
        Public Function ReadInfo(field As Char()) As String
            Dim value As String = Nothing
            If mCard IsNot Nothing AndAlso mCard.TryGetValue(New String(field), value) Then Return value
            Return ""
        End Function
    End Class

End Namespace
