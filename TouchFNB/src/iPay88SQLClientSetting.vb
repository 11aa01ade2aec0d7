' Reads the newest iPay88 merchant settings from AciPay88Setting and exposes them through
' IiPay88Setting. The constructor runs the query at once, and each LoadSetting call reruns it into
' the same clientSettingValue object. The stored merchant key is decrypted before it is kept. Any
' failure in the query or the decryption goes to CatchError and leaves the earlier values in
' place.
Imports iPay88API
Imports System.Data.SqlClient
Imports System.Text
Imports TouchFNB.Encryption

Public Class iPay88SQLClientSetting
    Implements IiPay88Setting

    Public clientSettingValue As New iPay88SettingPOCO
    ''' <summary>
    ''' Field initializers run before the constructor, so the connection string is taken from
    ''' frmLogin when the instance is created; later changes there do not reach conn.
    ''' </summary>
    Private ConnectionString As String = frmLogin.ConnectionString
    Dim conn As New SqlClient.SqlConnection(ConnectionString)

    Public Property SettingValue As iPay88SettingPOCO Implements IiPay88Setting.SettingValue
        Get
            Return clientSettingValue
        End Get
        Set(value As iPay88SettingPOCO)
            clientSettingValue = value
        End Set
    End Property

    Sub New()
        LoadSettingFromDB()
    End Sub

    Private Function LoadSettingFromDB() As iPay88SettingPOCO
        Dim strSQL As String = "SELECT TOP 1 MerchantID, MerchantKey, IsSandBox " +
                       "FROM dbo.AciPay88Setting " +
                       "order by EntryDate Desc"

        Try
            conn.Open()
            Dim cmd As New SqlClient.SqlCommand(strSQL, conn)
            Dim reader As SqlDataReader = cmd.ExecuteReader()

            ' TOP 1 allows at most one row. On an empty table the loop body never runs, and the
            ' settings keep their previous values.
            While (reader.Read())
                If reader.HasRows Then
                    clientSettingValue.MerchantId = CStr(reader("MerchantID"))
                    Dim MerchantKey As String = DecryptData(CStr(reader("MerchantKey")))
                    clientSettingValue.MerchantKey = MerchantKey
                    ' After trimming and upper-casing, only Y enables sandbox mode; ' y ' counts,
                    ' while N, empty or NULL turn it off.
                    Dim IsSandBox As Boolean = String.Equals(reader("IsSandBox").ToString.Trim.ToUpper, "Y") ' Sandbox Mode True
                    clientSettingValue.sandboxMode = IsSandBox
                Else
                End If
            End While

            reader.Close()
            cmd.Dispose()


        Catch ex As Exception
            Dim msgInBuilder As New StringBuilder()
            msgInBuilder.AppendFormat("Error Message: {0}", ex.Message)
            msgInBuilder.AppendLine()
            If ex.InnerException IsNot Nothing Then
                msgInBuilder.AppendFormat("Error InnerMessage: {0}", ex.InnerException.Message)
            End If
            msgInBuilder.AppendLine()
            msgInBuilder.AppendFormat("Error Target: {0}", ex.TargetSite)
            msgInBuilder.AppendLine()
            msgInBuilder.AppendFormat("Error stackTrace: {0}", ex.StackTrace)

            CatchError(97000, "Error in fetching iPay88 Setting. See Detail for more information", msgInBuilder.ToString)

        Finally
            ' The connection is closed rather than disposed, so a later LoadSetting call can
            ' reopen the same conn.
            If conn.State = ConnectionState.Open Then conn.Close()
        End Try

        Return clientSettingValue
    End Function

    Public Function LoadSetting() As iPay88SettingPOCO Implements IiPay88Setting.LoadSetting
        Return LoadSettingFromDB()
    End Function

    ''' <summary>
    ''' Reads the text as Base64 and decrypts it with a fixed key. Bad input throws, and the catch
    ''' in LoadSettingFromDB handles it.
    ''' </summary>
    Private Function DecryptData(ByVal sEncryptData As String) As String
        Dim objEncrp As New Symmetric(Symmetric.Provider.Rijndael, True)
        Dim sKey As New Data("YOUR_ENCRYPTION_KEY")
        Dim sEncrypted As New Data

        sEncrypted.Base64 = sEncryptData
        Dim sDecrypted As String = objEncrp.Decrypt(sEncrypted, sKey).ToString
        Return sDecrypted

    End Function


End Class
