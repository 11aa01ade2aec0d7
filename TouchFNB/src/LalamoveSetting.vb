''' <summary>
''' Holds the Lalamove connection and store settings read from the first row of the
''' AcLalamoveAPISetting table. GetSettingFromDatabase fills this instance's properties and returns
''' Me, so callers create the object and then call it; the controllers ignore the return value and
''' read the properties. IsTerminalIDValid reloads the same table and compares its terminal ID with
''' DefaultSetting.sTerminal. Both methods query the database afresh on every call, and nothing is
''' cached between instances.
''' </summary>
Public Class LalamoveSetting
    Property secret As String
    Property apiKey As String
    Property baseUrl As String
    Property apiVersion As String
    Property GoogleMapApiKey As String
    Property AcStockIDShipping As String
    Property AcStockUOMIDShipping As String
    Property AcTerminalID As String
    Property UN_Locode As String
    Property POSLatitude As String
    Property POSLongitude As String
    Property POSAddress As String
    Property TradeName As String

    ''' <summary>
    ''' Only the first row is read and any further rows are ignored. An empty table throws
    ''' DataException, so callers that skip a Try stop there.
    ''' </summary>
    Public Function GetSettingFromDatabase() As LalamoveSetting
        Dim _lalamoveDS As New LalamoveDataSet
        Dim _lalaAppSetting As New LalamoveDataSetTableAdapters.AcLalamoveAPISettingTableAdapter
        _lalaAppSetting.Fill(_lalamoveDS.AcLalamoveAPISetting)
        Dim Lalamove_AcLalamoveAPISetting As LalamoveDataSet.AcLalamoveAPISettingDataTable = _lalamoveDS.AcLalamoveAPISetting


        If _lalamoveDS.AcLalamoveAPISetting.Rows.Count > 0 Then
            Dim _lalaAPIRow As DataRow = _lalamoveDS.AcLalamoveAPISetting.Rows(0)
            ' Text columns are copied through ToString, so a database NULL becomes a string, not
            ' Nothing.
            Me.secret = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.LalamoveSecretColumn).ToString()
            Me.apiKey = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.LalamoveApiKeyColumn).ToString()
            Me.GoogleMapApiKey = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.GoogleMapApiKeyColumn).ToString()
            Me.baseUrl = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.ApiBaseUrlColumn).ToString()
            Me.apiVersion = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.ApiVersionColumn).ToString()
            Me.UN_Locode = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.UN_LocodeColumn).ToString()
            Me.AcStockIDShipping = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.AcStockIDShippingColumn).ToString()
            Me.AcStockUOMIDShipping = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.AcStockUOMIDShippingColumn).ToString()
            Me.AcTerminalID = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.AcTerminalIDColumn).ToString()
            Me.POSAddress = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.POSAddressColumn).ToString()

            Dim _temp_LatVal As Decimal = 0
            ' A failed TryParse leaves the value at 0, and parsing follows the current culture.
            Decimal.TryParse(_lalaAPIRow(Lalamove_AcLalamoveAPISetting.POSLatitudeColumn).ToString, _temp_LatVal)
            ' Zero is mapped to Nothing, so an unparseable value, a missing value and a true 0 all
            ' end up as Nothing. Other values are written with the invariant culture, so 3.139 is
            ' stored as "3.139" in any locale.
            Me.POSLatitude = If(_temp_LatVal = 0, Nothing, _temp_LatVal.ToString(System.Globalization.CultureInfo.InvariantCulture))

            Dim _temp_LongVal As Decimal = 0
            Decimal.TryParse(_lalaAPIRow(Lalamove_AcLalamoveAPISetting.POSLongitudeColumn).ToString, _temp_LongVal)
            Me.POSLongitude = If(_temp_LongVal = 0, Nothing, _temp_LongVal.ToString(System.Globalization.CultureInfo.InvariantCulture))

            Me.TradeName = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.TradeNameColumn).ToString()
        Else
            Throw New DataException("Database do not contain any Lalamove Setting. Please verify Lalamove setting is valid.")
        End If

        Return Me
    End Function

    Public Function IsTerminalIDValid() As Boolean
        Dim _lalamoveDS As New LalamoveDataSet
        Dim _lalaAppSetting As New LalamoveDataSetTableAdapters.AcLalamoveAPISettingTableAdapter
        _lalaAppSetting.Fill(_lalamoveDS.AcLalamoveAPISetting)
        Dim Lalamove_AcLalamoveAPISetting As LalamoveDataSet.AcLalamoveAPISettingDataTable = _lalamoveDS.AcLalamoveAPISetting


        If _lalamoveDS.AcLalamoveAPISetting.Rows.Count > 0 Then
            Dim _lalaAPIRow As DataRow = _lalamoveDS.AcLalamoveAPISetting.Rows(0)
            ' As a side effect, this overwrites AcTerminalID on this instance.
            Me.AcTerminalID = _lalaAPIRow(Lalamove_AcLalamoveAPISetting.AcTerminalIDColumn).ToString()

            ' Plain string equality, so any difference in case or spacing makes this return False.
            Return If(DefaultSetting.sTerminal = AcTerminalID, True, False)
        Else
            ' An empty table gives False here, while GetSettingFromDatabase throws in that case.
            Return False
        End If
    End Function
End Class
