' Loads the WeChat Pay settings from the first row of ACWeChatPaymentSetting into one
' ClientSettingPOCO, and can write that object to a JSON file beside the executable. Both readers
' open and close one shared SqlConnection, so they run one after the other. The constructor and
' GetClientSettingValue call LoadSetting, then ReadSandBoxModeFromSetting. Errors are logged
' through FuncLib.CatchError, not thrown.
Imports System.IO
Imports Newtonsoft.Json
Imports System.Data.SqlClient

Public Class WeChatPaySetting
    Private appPath As String = My.Application.Info.DirectoryPath
    Private clientSettingValue As New ClientSettingPOCO()
    ''' <summary>
    ''' Read once when the object is created, so a later change to the login connection string is
    ''' not picked up.
    ''' </summary>
    Friend ConnectionString As String = frmLogin.ConnectionString
    Friend conn As New SqlConnection(ConnectionString)

    Public Sub New()

        LoadSetting()
        ReadSandBoxModeFromSetting()
    End Sub
    Public Sub LoadSetting()
        Dim sql As String = "SELECT TOP 1 ClientID, ClientSecret, AccessToken, RefreshToken, PrivateRSAKey, StoreID " _
                            & "FROM dbo.ACWeChatPaymentSetting"
        Try
            conn.Open()
            Dim command As New SqlCommand(sql, conn)
            Dim reader As SqlDataReader = command.ExecuteReader()
            ' An empty table shows the message and skips the loop, leaving earlier setting values
            ' untouched.
            If Not reader.HasRows Then MsgBox("No Setting available.")
            While reader.Read()
                If reader.HasRows Then
                    clientSettingValue.ClientID = reader("ClientID")

                    ' The stored secret goes through FuncLib.DecryptData, so the object holds the
                    ' decrypted value.
                    Dim sSecret As String = FuncLib.DecryptData(reader("ClientSecret"))
                    clientSettingValue.ClientSecret = sSecret
                    clientSettingValue.AccessToken = reader("AccessToken")
                    clientSettingValue.RefreshToken = reader("RefreshToken")
                    clientSettingValue.PrivateRSAKey = reader("PrivateRSAKey")
                    clientSettingValue.StoreID = reader("StoreID")

                Else
                    MsgBox("No Setting available.")
                End If
            End While
            reader.Close()
            command.Dispose()
        Catch ex As Exception
            FuncLib.CatchError(97100, "Error: Reading WeChat setting .", ex.Message)
        Finally
            ' Closing in Finally lets the other reader reopen the shared connection, even after an
            ' error.
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Serialising reads every public property, so AccessToken triggers a fresh token lookup, and
    ''' the decrypted ClientSecret is written to the file as it is held.
    ''' </summary>
    Public Sub SaveJson()
        ' Serialize the client setting value into a 
        ' string in JSON format
        Dim json As String = JsonConvert.SerializeObject(clientSettingValue, Formatting.Indented)

        ' Save the JSON string to a file
        WriteToJsonFile(json)

    End Sub

    Private Sub WriteToJsonFile(ByVal json As String)
        ' Overwrites any existing clientSetting.json in the application folder.
        File.WriteAllText(appPath & "\clientSetting.json", json)
    End Sub

    ''' <summary>
    ''' Throws if the file is missing; the caller gets the raw JSON text, not an object.
    ''' </summary>
    Private Function LoadFromJsonFile() As String
        ' Read the entire text file into
        ' a string
        Return File.ReadAllText(appPath & "\clientSetting.json")

    End Function

    ''' <summary>
    ''' Re-reads the database on every call and returns the shared instance, so a caller's edits to
    ''' it change this object too.
    ''' </summary>
    Public Function GetClientSettingValue() As ClientSettingPOCO
        LoadSetting()
        ReadSandBoxModeFromSetting()
        Return clientSettingValue
    End Function

    Public Sub SetClientSettingValue(clientSetting As ClientSettingPOCO)
        ' Later loads write into the object passed here.
        Me.clientSettingValue = clientSetting
    End Sub

    Public Sub ReadSandBoxModeFromSetting()
        Dim sql As String = "SELECT TOP 1 IsSandBox FROM dbo.ACWeChatPaymentSetting"
        Try
            conn.Open()
            Dim command As New SqlCommand(sql, conn)
            Dim reader As SqlDataReader = command.ExecuteReader()
            If Not reader.HasRows Then MsgBox("No Setting available.")
            While reader.Read()
                If reader.HasRows Then
                    ' Trimmed and upper-cased, so " y " gives True; NULL or any other text gives
                    ' False.
                    Dim bSandBoxMode As Boolean = String.Equals(reader("IsSandBox").ToString().Trim.ToUpper(), "Y")
                    clientSettingValue.SandBoxMode = bSandBoxMode
                Else
                    MsgBox("No Setting available.")
                End If
            End While
            reader.Close()
            command.Dispose()
        Catch ex As Exception
            Dim msgBuilder As New Text.StringBuilder()
            msgBuilder.AppendFormat("Error Message: {0}", ex.Message)
            msgBuilder.AppendLine()

            If ex.InnerException IsNot Nothing Then
                msgBuilder.AppendFormat("Error InnerMessage: {0}", ex.InnerException.Message)
            End If
            msgBuilder.AppendLine()
            msgBuilder.AppendFormat("Error Target: {0}", ex.TargetSite)
            msgBuilder.AppendLine()

            msgBuilder.AppendFormat("Error stackTrace: {0}", ex.StackTrace)
            FuncLib.CatchError(97000, "Error in fetching WeChatPay Setting. See Detail for more information", msgBuilder.ToString)
        Finally
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
        End Try
    End Sub
End Class
