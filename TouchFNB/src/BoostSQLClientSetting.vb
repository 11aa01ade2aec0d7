' Reads the newest Boost setting row from SQL Server into the BoostClientSettingPOCO created by
' the constructor, and hands back that same instance. The connection string comes from My.Settings
' when the object is built. One SqlConnection per instance is opened and closed inside each
' LoadSetting call. Failures go to FuncLib.CatchError rather than being thrown, so the caller
' still gets the POCO, holding whatever was filled before the error.
Imports System.Data.SqlClient
Public Class BoostSQLClientSetting
    Implements IBoostClientSetting
    Public Property SettingValue As BoostClientSettingPOCO Implements IBoostClientSetting.SettingValue
    Dim appPath As String = My.Application.Info.DirectoryPath
    Friend ConnectionString As String = My.Settings.FNBConnectionString
    Friend conn As New SqlConnection(ConnectionString)

    Public Sub New()
        SettingValue = New BoostClientSettingPOCO

    End Sub

    ''' <summary>
    ''' Private, so it is reachable only through IBoostClientSetting.LoadSetting.
    ''' </summary>
    Private Function LoadSetting() As BoostClientSettingPOCO Implements IBoostClientSetting.LoadSetting
        Dim strSelect = "SELECT TOP 1 APIToken, MerchantID, OutletID, IsSandBox FROM dbo.AcBoostPaymentSetting order by EntryDate Desc"
        Try
            conn.Open()

            Dim objcmd As New SqlCommand(strSelect, conn)
            Dim m_reader As SqlDataReader
            m_reader = objcmd.ExecuteReader
            While (m_reader.Read())
                If m_reader.HasRows Then
                    SettingValue.APIToken = m_reader("APIToken")
                    SettingValue.MerchantId = m_reader("MerchantID")
                    SettingValue.OutletId = m_reader("OutletID")
                    ' Example: a stored "y " trims and upper-cases to "Y", giving True, while "N",
                    ' blank or any other text gives False.
                    Dim isSandBox = String.Equals(m_reader("IsSandBox").ToString.Trim.ToUpper(), "Y")
                    SettingValue.sandboxMode = isSandBox
                Else
                    MsgBox("No Boost Setting available. Please set Boost API setting at Galsaro.")
                End If
            End While
            m_reader.Close()
            objcmd.Dispose()

        Catch ex As Exception
            Dim strBuild = New Text.StringBuilder
            strBuild.AppendFormat("Error Message: {0}", ex.Message)
            strBuild.AppendLine()
            If (ex.InnerException IsNot Nothing) Then strBuild.AppendFormat("Error InnerMessage: {0}", ex.InnerException.Message)
            strBuild.AppendLine()
            strBuild.AppendFormat("Error Target: {0}", ex.TargetSite)
            strBuild.AppendLine()
            strBuild.AppendFormat("Error stackTrace: {0}", ex.StackTrace)
            FuncLib.CatchError(97000,
                "Error in fetching Boost Setting. See Detail for more information",
                strBuild.ToString)
        Finally
            ' Closing here lets the same conn be opened again on the next call, since opening one
            ' that is already open throws.
            If conn.State = ConnectionState.Open Then conn.Close()
        End Try

        Return SettingValue
    End Function

End Class
