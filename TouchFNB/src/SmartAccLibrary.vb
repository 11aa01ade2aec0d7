' SmartAccLibrary: the maker's shared security helpers. The callers
' import them as SmartAccLibrary.SmartAcc.Security.SmartAccSecurity and SmartAccLibrary.SmartAccSecureKey.
Imports System.Configuration
Imports System.Security.Cryptography
Imports System.Text

Namespace Global.SmartAccLibrary

    ''' <summary>
    ''' The triple-DES key and IV that the back office uses for the secrets it stores (e-mail and
    ''' SPP passwords). They are site settings: appSettings SmartTripleDesKey and SmartTripleDesIV,
    ''' each in Base64, read from the config file itself: under Mono, ConfigurationManager.AppSettings
    ''' reads empty once System.Web's HttpUtility has run, as the InCard and payment calls run it.
    ''' </summary>
    Public NotInheritable Class SmartAccSecureKey
        Public Shared Function SmartTripleDesKey() As Byte()
            Return Convert.FromBase64String(ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).AppSettings.Settings("SmartTripleDesKey")?.Value)
        End Function

        Public Shared Function SmartTripleDesIV() As Byte()
            Return Convert.FromBase64String(ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).AppSettings.Settings("SmartTripleDesIV")?.Value)
        End Function
    End Class

    Namespace SmartAcc.Security

        ''' <summary>Triple-DES (CBC, PKCS7) with the given key and IV.</summary>
        Public Class SmartAccSecurity
            Private ReadOnly FKey As Byte()
            Private ReadOnly FIV As Byte()

            Public Sub New(ByVal Key As Byte(), ByVal IV As Byte())
                FKey = Key
                FIV = IV
            End Sub

            Public Function Encrypt(ByVal Data As Byte()) As Byte()
                Using des As New TripleDESCryptoServiceProvider, t = des.CreateEncryptor(FKey, FIV)
                    Return t.TransformFinalBlock(Data, 0, Data.Length)
                End Using
            End Function

            Public Function Decrypt(ByVal Data As Byte()) As Byte()
                Using des As New TripleDESCryptoServiceProvider, t = des.CreateDecryptor(FKey, FIV)
                    Return t.TransformFinalBlock(Data, 0, Data.Length)
                End Using
            End Function

            ''' <summary>UTF-8 text in, Base64 out.</summary>
            Public Function Encrypt(ByVal PlainText As String) As String
                Return Convert.ToBase64String(Encrypt(Encoding.UTF8.GetBytes(PlainText)))
            End Function

            ''' <summary>Base64 in, UTF-8 text out.</summary>
            Public Function Decrypt(ByVal CipherText As String) As String
                Return Encoding.UTF8.GetString(Decrypt(Convert.FromBase64String(CipherText)))
            End Function
        End Class

    End Namespace

End Namespace
