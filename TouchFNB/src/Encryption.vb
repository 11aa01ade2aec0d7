Imports System.Security.Cryptography
Imports System.Text

Namespace Encryption

    ''' <summary>
    ''' Bytes to encrypt or decrypt, or a key, read and written as UTF-8 text or Base64.
    ''' </summary>
    Public Class Data

        ''' <summary>
        ''' Starts empty, so a new Data gives "" as text and as Base64.
        ''' </summary>
        Public Property Bytes As Byte() = New Byte() {}

        Public Sub New()
        End Sub

        Public Sub New(ByVal sText As String)
            Bytes = Encoding.UTF8.GetBytes(sText)
        End Sub

        Public Sub New(ByVal b As Byte())
            Bytes = b
        End Sub

        Public Property Base64 As String
            Get
                Return Convert.ToBase64String(Bytes)
            End Get
            Set(ByVal value As String)
                ' Text that is not valid Base64 throws a FormatException and leaves Bytes
                ' unchanged.
                Bytes = Convert.FromBase64String(value)
            End Set
        End Property

        Public Function ToBase64() As String
            Return Base64
        End Function

        ''' <summary>
        ''' Decodes as UTF-8, so cipher bytes that are not valid UTF-8 come back altered; carry
        ''' cipher text as Base64 instead.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Encoding.UTF8.GetString(Bytes)
        End Function

    End Class

    ''' <summary>
    ''' Symmetric encryption with one of the framework's block ciphers. The key is the SHA-256 hash
    ''' of the key data, cut to the cipher's key size. With the default initialization vector the
    ''' vector comes from the key; otherwise a random one is put before the cipher text.
    ''' </summary>
    Public Class Symmetric

        Public Enum Provider
            DES
            RC2
            Rijndael
            TripleDES
        End Enum

        Private ReadOnly FProvider As Provider
        Private ReadOnly FUseDefaultInitializationVector As Boolean

        Public Sub New(ByVal eProvider As Provider, Optional ByVal bUseDefaultInitializationVector As Boolean = True)
            FProvider = eProvider
            FUseDefaultInitializationVector = bUseDefaultInitializationVector
        End Sub

        ''' <summary>
        ''' The key is the first KeySize/8 bytes of the 32-byte hash. Rijndael's default 256-bit key
        ''' takes all 32 bytes, and DES's 64-bit key takes the first 8. The vector is cut from the
        ''' hash of that hash, so the same key always gives the same vector.
        ''' </summary>
        Private Function CreateAlgorithm(ByVal key As Data) As SymmetricAlgorithm
            Dim algorithm As SymmetricAlgorithm
            Select Case FProvider
                Case Provider.DES : algorithm = New DESCryptoServiceProvider()
                Case Provider.RC2 : algorithm = New RC2CryptoServiceProvider()
                Case Provider.TripleDES : algorithm = New TripleDESCryptoServiceProvider()
                Case Else : algorithm = New RijndaelManaged()
            End Select
            Using sha As SHA256 = SHA256.Create()
                Dim hash As Byte() = sha.ComputeHash(key.Bytes)
                ' A Visual Basic array is declared by its upper bound, so this holds exactly
                ' KeySize\8 bytes.
                Dim keyBytes(algorithm.KeySize \ 8 - 1) As Byte
                Array.Copy(hash, keyBytes, Math.Min(hash.Length, keyBytes.Length))
                algorithm.Key = keyBytes
                Dim ivBytes(algorithm.BlockSize \ 8 - 1) As Byte
                Array.Copy(sha.ComputeHash(hash), ivBytes, ivBytes.Length)
                algorithm.IV = ivBytes
            End Using
            Return algorithm
        End Function

        Public Function Encrypt(ByVal plain As Data, ByVal key As Data) As Data
            Using algorithm As SymmetricAlgorithm = CreateAlgorithm(key)
                ' A random vector replaces the derived one, so the same text and key give a
                ' different cipher text each time.
                If Not FUseDefaultInitializationVector Then algorithm.GenerateIV()
                Using encryptor As ICryptoTransform = algorithm.CreateEncryptor()
                    Dim cipher As Byte() = encryptor.TransformFinalBlock(plain.Bytes, 0, plain.Bytes.Length)
                    If FUseDefaultInitializationVector Then Return New Data(cipher)
                    ' The vector goes in front of the cipher text, so Decrypt can read it back;
                    ' for Rijndael this adds 16 bytes.
                    Return New Data(algorithm.IV.Concat(cipher).ToArray())
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Decrypt needs the same provider, key and vector setting that Encrypt used.
        ''' </summary>
        Public Function Decrypt(ByVal encrypted As Data, ByVal key As Data) As Data
            Using algorithm As SymmetricAlgorithm = CreateAlgorithm(key)
                Dim cipher As Byte() = encrypted.Bytes
                If Not FUseDefaultInitializationVector Then
                    ' Reads back the vector that Encrypt put in front, one block long, then
                    ' decrypts only the bytes after it.
                    Dim iIVLength As Integer = algorithm.BlockSize \ 8
                    algorithm.IV = cipher.Take(iIVLength).ToArray()
                    cipher = cipher.Skip(iIVLength).ToArray()
                End If
                Using decryptor As ICryptoTransform = algorithm.CreateDecryptor()
                    Return New Data(decryptor.TransformFinalBlock(cipher, 0, cipher.Length))
                End Using
            End Using
        End Function

    End Class

End Namespace
