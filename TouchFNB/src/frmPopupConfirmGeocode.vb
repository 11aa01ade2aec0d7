''' <summary>
''' Lists the candidate results from a Google geocoding response and lets the user confirm one of
''' them. The constructor stores the response, and Load copies each result's coordinates and
''' formatted address into a table in GeocodeResponseDS. The BS_GeocodeResponse binding source then
''' supplies the current row to the Yes and map buttons. Only Yes sets GeocodeSelectedResult, so
''' after closing by No, Escape or a failed status, the caller finds it Nothing.
''' </summary>
Public Class frmPopupConfirmGeocode
    Public Property GeocodeSelectedResult As GeocodeResult
    Private _GeoCodeResponse As GoogleAPIGeoCodeResponse

    Public Sub New(GeoCodeResponse As GoogleAPIGeoCodeResponse)

        ' This call is required by the designer.
        InitializeComponent()

        _GeoCodeResponse = GeoCodeResponse
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frm_Load() Handles Me.Load
        InitializedDataSet(_GeoCodeResponse)
    End Sub

    Private Sub frmPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape : Me.Close()
        End Select
    End Sub

    Private Sub InitializedDataSet(GeoCodeResponse As GoogleAPIGeoCodeResponse)
        ' Any status other than "OK" is reported to the user and the popup is closed.
        If GeoCodeResponse.status <> "OK" Then
            FuncLib.ShowWaitDialog("Geocode response from Google API failed. Unable to get coordinate.", True, "")
            Me.Close()
        End If
        For Each result In GeoCodeResponse.results
            Dim latitude = result.geometry.location.lat
            Dim longitude = result.geometry.location.lng
            Dim address = result.formatted_address
            Dim dt As DataTable = GeocodeResponseDS.Tables("GeoCodeTableName")
            Dim dr As DataRow = dt.NewRow()
            dr("Latitude") = latitude
            dr("Longitude") = longitude
            dr("Address") = address
            dt.Rows.Add(dr)
        Next

        ' AcceptChanges marks the added rows as unchanged.
        GeoCodeTable.AcceptChanges()

    End Sub

    Private Sub btn_No_Click(sender As Object, e As EventArgs) Handles btn_No.Click
        Me.Close()
    End Sub

    Private Sub btn_Yes_Click(sender As Object, e As EventArgs) Handles btn_Yes.Click
        ' Current is the row the user has selected through the binding source.
        Dim latitude As Double = CDbl(BS_GeocodeResponse.Current("Latitude"))
        Dim longitude As Double = CDbl(BS_GeocodeResponse.Current("Longitude"))
        Dim result As New GeocodeResult(latitude, longitude)
        GeocodeSelectedResult = result
        Me.Close()
    End Sub

    Private Sub btn_OpenGoogleMap_Click(sender As Object, e As EventArgs) Handles btn_OpenGoogleMap.Click
        Dim latitude As String = BS_GeocodeResponse.Current("Latitude").ToString
        Dim longitude As String = BS_GeocodeResponse.Current("Longitude").ToString
        OpenGoogleMap(CDbl(latitude), CDbl(longitude))

    End Sub
    Private Sub OpenGoogleMap(lat As Double, lng As Double)
        Dim queryformat = "https://www.google.com/maps/search/?api=1&query={0}%2C{1}"
        ' Invariant culture keeps a dot as the decimal separator. For example, 3.1415 and 101.68
        ' give query=3.1415%2C101.68, where %2C is the encoded comma between the two values.
        Dim url = String.Format(queryformat, lat.ToString(System.Globalization.CultureInfo.InvariantCulture), lng.ToString(System.Globalization.CultureInfo.InvariantCulture))

        ' Passing a URL to Process.Start opens it with the system's default handler.
        Process.Start(url)

    End Sub

    ''' <summary>
    ''' Holds the confirmed latitude and longitude.
    ''' </summary>
    Public Class GeocodeResult
        Public Property Latitude As Double
        Public Property Longitude As Double

        Public Sub New(lat As Double, lng As Double)
            Me.Latitude = lat
            Me.Longitude = lng
        End Sub

    End Class

End Class
