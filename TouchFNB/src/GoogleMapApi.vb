Imports System.Net
Imports Newtonsoft.Json
Imports TouchFNB.LalamoveDataSetTableAdapters

''' <summary>
''' Wraps one geocoding call: DoRequest builds the query URL, sends it, reads the body through
''' ProcessWebResponse and maps the JSON onto GoogleAPIGeoCodeResponse.
''' </summary>
Public Class GeoCodeRequest
    Private _apiKey As String
    Private _httpMethod As String = "GET"

    Sub New(ByVal apiKey As String)
        _apiKey = apiKey
    End Sub

    ''' <summary>
    ''' Each call sends one request and waits for the reply. Errors from GetResponse, such as a
    ''' WebException for a failed HTTP status, reach the caller unhandled.
    ''' </summary>
    Public Function DoRequest(ByVal Address As String) As GoogleAPIGeoCodeResponse
        Dim baseURL As String
        Dim requestURL As String

        baseURL = GoogleMapApiManager.BASE_GOOGLEMAP_URL & "/geocode/json?"
        ' The {0} and {1} placeholders are filled by String.Format below. The fixed region=my
        ' parameter biases every lookup toward that region code.
        requestURL = baseURL & "address={0}&region=my&key={1}"

        ' Escaping keeps spaces, "&" and "=" in the address from breaking the query string.
        Dim safeAddress As String = Uri.EscapeDataString(Address)
        Dim finalURL As String = String.Format(requestURL, safeAddress, _apiKey)

        'perform get
        Dim request = WebRequest.Create(finalURL)
        request.Method = _httpMethod
        Dim jsonResult As String
        ' Disposing the response when the block exits releases the connection, even if reading the
        ' body throws.
        Using response = request.GetResponse()
            jsonResult = ProcessWebResponse(response)
        End Using


        ' The status field is not checked here, so a reply with a status other than OK still
        ' returns an object. Callers must inspect status and results themselves.
        Return JsonConvert.DeserializeObject(Of GoogleAPIGeoCodeResponse)(jsonResult)

    End Function

    ''' <summary>
    ''' Reads the whole body as text. Disposing the StreamReader also closes the underlying response
    ''' stream.
    ''' </summary>
    Public Function ProcessWebResponse(ByVal apiResponse As WebResponse) As String
        Dim responseStream = apiResponse.GetResponseStream()
        Using responseStr = New System.IO.StreamReader(responseStream)
            Return responseStr.ReadToEnd()
        End Using
    End Function
End Class
''' <summary>
''' Property names match the JSON field names so Json.NET can map them without attributes.
''' </summary>
Public Class GoogleAPIGeoCodeResponse

    ''' <summary>
    ''' Stays Nothing if the JSON has no results field, so check it before indexing.
    ''' </summary>
    Public Property results As Result()
    Public Property status As String

    ''' <summary>
    ''' Serializes the whole object tree with indentation, which makes it readable when displayed.
    ''' </summary>
    Public Function GetJsonString() As String
        Return JsonConvert.SerializeObject(Me, Formatting.Indented)
    End Function

    Public Class Result
        Public Property address_components As Address_Components()
        Public Property formatted_address As String
        Public Property geometry As Geometry
        Public Property place_id As String
        Public Property plus_code As Plus_Code
        Public Property types As String()
    End Class

    Public Class Geometry
        Public Property location As Location
        Public Property location_type As String
        Public Property viewport As Viewport
    End Class

    Public Class Location
        Public Property lat As Double
        Public Property lng As Double
    End Class

    Public Class Viewport
        Public Property northeast As Northeast
        Public Property southwest As Southwest
    End Class

    Public Class Northeast
        ''' <summary>
        ''' Viewport corners use Single while Location uses Double. Single keeps about seven
        ''' significant digits, so a longitude such as 101.686855 may come back slightly rounded.
        ''' </summary>
        Public Property lat As Single
        Public Property lng As Single
    End Class

    Public Class Southwest
        Public Property lat As Single
        Public Property lng As Single
    End Class

    Public Class Plus_Code
        Public Property compound_code As String
        Public Property global_code As String
    End Class

    Public Class Address_Components
        Public Property long_name As String
        Public Property short_name As String
        Public Property types As String()
    End Class

End Class
''' <summary>
''' Adds a database cache in front of the API lookup. Rows are keyed by the normalized address text
''' and store the serialized response JSON.
''' </summary>
Public Class GoogleMapApiDatabaseCacheManager
    Inherits GoogleMapApiManager


    Sub New(ByVal apiKey As String)
        MyBase.New(apiKey)
    End Sub

    Public Overrides Function GetGeoCodeByAddress(ByVal Address As String) As GoogleAPIGeoCodeResponse
        ' Upper-casing and trimming make addresses that differ only by case or outer spaces share
        ' one cache row. The API is also queried with this normalized form.
        Dim trimmedAddress = Address.ToUpper.Trim
        Dim geocodeResponse As GoogleAPIGeoCodeResponse = Nothing
        Dim cacheGeoCodeResponse As GoogleAPIGeoCodeResponse

        cacheGeoCodeResponse = GetDatabaseCache_GeoCodeByAddress(trimmedAddress)
        If cacheGeoCodeResponse Is Nothing Then
            ' Whatever the API returns is cached, including a response whose status is not OK. If
            ' the request throws, the save below is skipped and no row is written.
            geocodeResponse = MyBase.GetGeoCodeByAddress(trimmedAddress)

            'insert into cache
            SaveGeoCodeCacheToDatabase(trimmedAddress, geocodeResponse)
        Else
            geocodeResponse = cacheGeoCodeResponse
        End If

        Return geocodeResponse

    End Function

    ''' <summary>
    ''' Serializes the response as compact JSON and inserts it with the current local time.
    ''' </summary>
    Private Sub SaveGeoCodeCacheToDatabase(ByVal queryAddress As String, ByVal geocodeResponseResult As GoogleAPIGeoCodeResponse)

        Dim adapter As New GoogleMapApiGeoCodeQueryCacheTableAdapter
        Dim geocodeJSONstring As String = Newtonsoft.Json.JsonConvert.SerializeObject(geocodeResponseResult)

        adapter.InsertNew(queryAddress, geocodeJSONstring, Date.Now)

    End Sub
    ''' <summary>
    ''' Returns Nothing when no row matches or the stored JSON cannot be deserialized. Either case
    ''' makes the caller fall back to the API.
    ''' </summary>
    Private Function GetDatabaseCache_GeoCodeByAddress(ByVal queryAddress As String) As GoogleAPIGeoCodeResponse
        Dim Adapter As New GoogleMapApiGeoCodeQueryCacheTableAdapter
        Dim mytable As LalamoveDataSet.GoogleMapApiGeoCodeQueryCacheDataTable

        mytable = Adapter.GetDataByQueryAddress(queryAddress)

        ' When several rows match, only the first is used.
        If mytable.Rows.Count < 1 Then Return Nothing

        ' The untyped DataRow is cast to the generated typed row so the JSON column can be read by
        ' name.
        Dim myrow As LalamoveDataSet.GoogleMapApiGeoCodeQueryCacheRow = mytable.Rows(0)

        Dim GeoCodeJSON As String = myrow.GeocodeResponseJSON
        Dim GeoCodeResponse As GoogleAPIGeoCodeResponse = Nothing
        Try
            GeoCodeResponse = JsonConvert.DeserializeObject(Of GoogleAPIGeoCodeResponse)(GeoCodeJSON)

        Catch ex As Exception
            ' A row that fails to deserialize returns Nothing. The caller then queries the API
            ' again and inserts another row.
            FuncLib.ShowWaitDialog("Unable to convert cache result into geocode.", True, "")
        End Try
        Return GeoCodeResponse
    End Function
End Class
''' <summary>
''' Base lookup without caching. Subclasses override GetGeoCodeByAddress and call MyBase to reach
''' the API.
''' </summary>
Public Class GoogleMapApiManager
    Protected _apiKey As String
    ''' <summary>
    ''' GeoCodeRequest appends the endpoint path to this root when building each request URL.
    ''' </summary>
    Public Const BASE_GOOGLEMAP_URL As String = "https://maps.googleapis.com/maps/api"

    Sub New(ByVal apiKey As String)
        _apiKey = apiKey
    End Sub

    ''' <summary>
    ''' Uncached lookup. Each call sends one HTTP request, and request errors propagate to the
    ''' caller.
    ''' </summary>
    Public Overridable Function GetGeoCodeByAddress(ByVal Address As String) As GoogleAPIGeoCodeResponse
        ' A new request object is created per call, so no state carries over between lookups.
        Dim geocodeRequest As New GeoCodeRequest(_apiKey)
        Return geocodeRequest.DoRequest(Address)
    End Function
End Class
