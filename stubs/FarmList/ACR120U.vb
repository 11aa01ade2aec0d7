' Stand-in for the ACR120U MIFARE card reader class (FarmList.Reader.ACR120U). A device is not rebuilt here: no reader
' is present unless a run or a test puts a card on it through ACR120U.Card, whose blocks hold text.
' It holds only what TouchFNB uses; it is not the vendor's library.
Namespace FarmList.Reader

    Public Class ACR120U
        ''' <summary>The card on the reader, block number to text; Nothing means no reader is present.</summary>
        Public Shared Property Card As Dictionary(Of Integer, String)
        ''' <summary>The card's serial number, reported by selectCard.</summary>
        Public Shared Property CardSerial As String = ""

        Private mConnected As Boolean
        Private mSelected As Boolean
        Private mSector As Integer = -1

        Public Function connectToPWD(port As Integer) As Boolean
            mConnected = Card IsNot Nothing
            Return mConnected
        End Function

        Public Function selectCard(ByRef report As String) As Boolean
            mSelected = mConnected AndAlso Card IsNot Nothing
            report = If(mSelected, CardSerial, "No card")
            Return mSelected
        End Function

        Public Function LoginCard(sector As Integer) As Boolean
            If Not mSelected Then Return False
            mSector = sector
            Return True
        End Function

        ''' <summary>Reads a block of the sector logged in to (four blocks a sector).</summary>
        Public Function readCard(block As Integer, ByRef value As String) As Boolean
            If Not InSector(block) Then Return False
            value = If(Card.ContainsKey(block), Card(block), "")
            Return True
        End Function

        Public Function writeCard(block As Integer, value As String) As Boolean
            If Not InSector(block) Then Return False
            Card(block) = value
            Return True
        End Function

        Private Function InSector(block As Integer) As Boolean
            Return mSelected AndAlso Card IsNot Nothing AndAlso block \ 4 = mSector
        End Function
    End Class

End Namespace
