' Holds the Boost client settings (API token, merchant, outlet and sandbox flag) in a
' BoostClientSettingPOCO. The constructor fills them from the newest AcBoostPaymentSetting row,
' using a connection owned by this instance. SaveSettingJson writes the current values to
' BoostClientSetting.json in the application directory. LoadJson replaces the whole settings
' object from that file, so values read from the database are overwritten if it is called later.
' Database errors are logged through FuncLib.CatchError, while file load errors are shown in a
' message box.
Imports BoostApiSDK
Imports Newtonsoft.Json
Imports System.IO
Imports System.Data.SqlClient

Public Class BoostApiSetting

    ''' <summary>
    ''' The JSON file is always read and written in this directory, so the settings follow the
    ''' installed executable rather than the working directory.
    ''' </summary>
    ReadOnly appPath As String = My.Application.Info.DirectoryPath
    Public clientSettingValue As New BoostClientSettingPOCO

    Friend ConnectionString As String = My.Settings.FNBConnectionString
    ''' <summary>
    ''' The connection is created once per instance and only held open during LoadSettingFromDB,
    ''' which closes it in its Finally block.
    ''' </summary>
    Friend conn As SqlConnection = New SqlConnection(ConnectionString)

    Public Sub New()
        LoadSettingFromDB() ' Load Boost Setting from AcBoostPaymentSetting table
    End Sub


    Public Sub SaveSettingJson()
        ' Serilize to Json and save to File
        Dim jsonValue As String = JsonConvert.SerializeObject(clientSettingValue, Newtonsoft.Json.Formatting.Indented)
        WriteToJsonFile(jsonValue)
    End Sub

    Public Sub LoadJson()
        Try
            ' A missing file or invalid JSON throws before the assignment below, so
            ' clientSettingValue keeps its previous values.
            Dim jsonValue As String = LoadFromJsonFile()
            ' Deserialize Json loaded from File
            clientSettingValue = JsonConvert.DeserializeObject(Of BoostClientSettingPOCO)(jsonValue)

        Catch ex As Exception
            MessageBox.Show(ex.Message + vbNewLine + "Save Setting here for other API usage. (Merchant, Payment, etc...")
        End Try
    End Sub

    Private Sub LoadSettingFromDB()
        ' TOP 1 with EntryDate descending picks the most recent setting row, so the loop below
        ' runs at most once.
        Dim fetchQuery As String = "SELECT TOP 1 APIToken, MerchantID, OutletID, IsSandBox FROM dbo.AcBoostPaymentSetting order by EntryDate Desc"
        Try
            conn.Open()
            Dim cmdFetch As SqlCommand = New SqlCommand(fetchQuery, conn)
            Dim drFetch As SqlDataReader = cmdFetch.ExecuteReader
            If drFetch.HasRows Then
                Do While drFetch.Read
                    ' A NULL column makes CStr throw, which jumps to the Catch and leaves the
                    ' fields assigned so far in place.
                    clientSettingValue.APIToken = CStr(drFetch.Item("APIToken"))
                    clientSettingValue.MerchantId = CStr(drFetch.Item("MerchantID"))
                    clientSettingValue.OutletId = CStr(drFetch.Item("OutletID"))
                    ' Sandbox is on only when the trimmed, upper-cased value is exactly "Y": " y "
                    ' gives True, while "N", "YES" or NULL (empty text) give False.
                    Dim isSandBox As Boolean = String.Equals(drFetch.Item("IsSandBox").ToString.Trim.ToUpper(), "Y")
                    clientSettingValue.SandBoxMode = isSandBox
                Loop
            Else
                ' With no rows, clientSettingValue keeps the defaults of a new
                ' BoostClientSettingPOCO.
                MsgBox("No Boost Setting available. Please set Boost API setting at Galsaro.")
            End If
            ' The reader and command are released only on success; on an exception, only the
            ' Finally's connection close runs.
            drFetch.Close()
            cmdFetch.Dispose()
        Catch ex As Exception
            Dim errorDetail As New Text.StringBuilder
            errorDetail.AppendFormat("Error Message: {0}", ex.Message).AppendLine()
            If ex.InnerException IsNot Nothing Then
                errorDetail.AppendFormat("Error InnerMessage: {0}", ex.InnerException.Message)
            End If
            errorDetail.AppendLine()
            errorDetail.AppendFormat("Error Target: {0}", ex.TargetSite).AppendLine()
            errorDetail.AppendFormat("Error stackTrace: {0}", ex.StackTrace)
            FuncLib.CatchError(97000, "Error in fetching Boost Setting. See Detail for more information", errorDetail.ToString)
        Finally
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
        End Try
    End Sub

#Region "Load Setting From JSON"
    Private Sub WriteToJsonFile(json As String)
        ' Any existing file is overwritten.
        File.WriteAllText(appPath & "\BoostClientSetting.json", json)
    End Sub

    Private Function LoadFromJsonFile() As String

        Return File.ReadAllText(appPath & "\BoostClientSetting.json")

    End Function
#End Region
End Class
