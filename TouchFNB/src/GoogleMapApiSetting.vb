''' <summary>
''' Fills the API setting table from the database, copies the Google Maps key and its enabled flag
''' from the first row into this instance, and returns the instance itself.
''' </summary>
Public Class GoogleMapApiSetting
    Public Property GoogleMapApiKey As String
    Public Property IsEnabledGoogleMapApi As Boolean
    Public Function LoadFromDatabase() As GoogleMapApiSetting
        Dim ds As New LalamoveDataSet
        Dim ta As New LalamoveDataSetTableAdapters.AcLalamoveAPISettingTableAdapter
        ta.Fill(ds.AcLalamoveAPISetting)
        Dim dt As LalamoveDataSet.AcLalamoveAPISettingDataTable = ds.AcLalamoveAPISetting

        ' With no rows, both properties keep whatever values they held before the call.
        If ds.AcLalamoveAPISetting.Rows.Count > 0 Then
            With ds.AcLalamoveAPISetting.Rows(0)
                GoogleMapApiKey = .Item(dt.GoogleMapApiKeyColumn).ToString
                ' Only the exact text "Y" enables the API; any other value, including lowercase
                ' "y", gives False.
                IsEnabledGoogleMapApi = If(.Item(dt.IsEnableGoogleMapApiKeyColumn).ToString = "Y", True, False)
            End With
        End If
        Return Me
    End Function
End Class
