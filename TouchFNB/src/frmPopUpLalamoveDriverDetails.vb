' Shows one delivery driver's details for an order in a popup. When first shown, it asks the
' Lalamove V3 driver controller for the driver by order reference and driver ID. It then fills the
' text boxes, loads the photo from a URL and builds a Google Maps search link from the driver's
' coordinates. If that request throws, it falls back to the stored driver row, which supplies a
' byte-array photo but no location link. Refresh repeats only the API path, without the database
' fallback.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum

Public Class frmPopUpLalamoveDriverDetails
    Private _orderRef As String
    Private _driverID As String
    Private _driverLocationUrlString As String
    ''' <summary>
    ''' One controller per form serves both the detail request and the database insert-or-update
    ''' that follows it.
    ''' </summary>
    Private _controller As New LalamoveV3DriverController
    Public Property IsSuccessfullyPlaceOrder As Boolean = False


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The order reference and driver ID given here key every API and database lookup. The
    ''' parameterless constructor leaves both as Nothing.
    ''' </summary>
    Public Sub New(ByVal orderRef As String, ByVal driverID As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _orderRef = orderRef
        _driverID = driverID

    End Sub

    Private Sub frmOnlineOrderPopup_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmPopUpLalamoveDriverDetails_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ShowWaitDialog("Getting Driver detail from API...", False, "")

        Try
            'Try Get Driver info from API
            GetDriverDataFromAPI()
        Catch ex As Exception
            ' The fallback runs only when an exception escapes the API path. A response with no
            ' data throws nothing, so the fields simply stay blank.
            CatchError("97200", ex.Message, ex.ToString)

            'Backup Solution: Try to get from db
            GetDriverDataFromDB()
        End Try

        CloseWaitDialog(Me)
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ShowWaitDialog("Refreshing driver details from server...", False, "")

        Try
            ' A failure here only reports the error. Whatever the controls showed before stays on
            ' screen.
            GetDriverDataFromAPI()

        Catch ex As Exception
            CatchError("97200", ex.Message, ex.ToString)
        End Try
        CloseWaitDialog(Me)
    End Sub

    Private Sub btn_LocationViewInBrowser_Click(sender As Object, e As EventArgs) Handles btn_LocationViewInBrowser.Click
        ' Only InitializeDriverLocation sets this URL, so after a database-only load the button
        ' does nothing.
        If Not String.IsNullOrEmpty(_driverLocationUrlString) Then
            System.Diagnostics.Process.Start(_driverLocationUrlString)
        End If
    End Sub

    Private Sub GetDriverDataFromDB()
        ShowWaitDialog("Getting detail from database...", False, "")
        Try
            Dim ta As New LalamoveDataSetTableAdapters.AcLalamoveDriverTableAdapter
            Dim da As LalamoveDataSet.AcLalamoveDriverDataTable
            da = ta.GetDataByDriverID(_driverID)

            ' Only the first matching row is used. When there are no rows, the controls are left
            ' untouched.
            If da.Rows.Count > 0 Then
                Dim dr As DataRow = da.Rows(0)

                Dim driverID = dr.Item(da.DriverIDColumn).ToString
                Dim driverName = dr.Item(da.DriverNameColumn).ToString
                Dim driverPhone = dr.Item(da.DriverPhoneColumn).ToString
                ' A null photo column leaves the picture empty while the other fields are still
                ' shown.
                Dim driverPhotoBin = If(dr.IsNull(da.DriverPhotoBinaryColumn), Nothing, CType(dr.Item(da.DriverPhotoBinaryColumn), Byte()))
                Dim vehiclePlateNo = dr.Item(da.VehiclePlateNoColumn).ToString

                ' Shows the ID the form was opened with rather than the row's own ID column.
                txt_DriverID.Text = _driverID
                txt_Name.Text = driverName
                txt_Phone.Text = driverPhone
                txt_VehiclePlateNo.Text = vehiclePlateNo

                ' ByteArray mode lets EditValue take the raw bytes. The API path switches back to
                ' Default before loading from a URL.
                pic_DriverImage.Properties.PictureStoreMode = PictureStoreMode.ByteArray
                pic_DriverImage.EditValue = driverPhotoBin
            End If
        Catch ex As Exception
            CatchError("97200", ex.Message, ex.ToString)
        End Try
    End Sub

    Private Sub GetDriverDataFromAPI()

        Dim result = _controller.DoGetDriverDetail(_orderRef, _driverID)
        If result IsNot Nothing AndAlso result.data IsNot Nothing Then
            'If no exception, init all value to UI control
            InitializeDriverDetailValue(result)
            InitializeDriverLocation(result)

        End If

        ' This runs whether or not the response carried data. If it throws during the Shown
        ' handler, the database fallback still runs after the API values were already displayed.
        _controller.InsertNewUpdateExistDriverDataIntoDB(result, _driverID)

    End Sub


    Private Sub InitializeDriverDetailValue(ByVal driverDetail As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response)

        Dim data = driverDetail.data

        txt_DriverID.Text = _driverID
        txt_Name.Text = data.name
        txt_Phone.Text = data.phone
        txt_VehiclePlateNo.Text = data.plateNumber
        ' A blank photo URL only shows a message. The picture control is not cleared, so any
        ' earlier image stays.
        If String.IsNullOrWhiteSpace(data.photo) Then
            ShowWaitDialog("Invalid Image url. Unable to show driver's image.", True, "")
        Else


            pic_DriverImage.Properties.PictureStoreMode = PictureStoreMode.Default
            pic_DriverImage.LoadAsync(data.photo)
        End If

    End Sub

    Private Sub InitializeDriverLocation(ByVal driverDetail As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response)
        Dim data = driverDetail.data


        Dim lng = data.coordinates.lng
        Dim lat = data.coordinates.lat
        ' Latitude goes first and %2C is an encoded comma. For example, lat 3.1 and lng 101.6 give
        ' query=3.1%2C101.6.
        Dim urlStr = "https://www.google.com/maps/search/?api=1&query={0}%2C{1}"

        urlStr = String.Format(urlStr, lat, lng)
        _driverLocationUrlString = urlStr


        ' The label shows this machine's clock at the time of the fetch, not any time reported by
        ' the API.
        Dim dateNow = DateTime.Now
        Dim formatDate = dateNow.ToShortDateString()
        Dim formatTime = dateNow.ToShortTimeString()
        Dim updateAtText = String.Format("Update At {0} {1}", formatDate, formatTime)
        Me.lbl_UpdateDateTime.Text = updateAtText

    End Sub

    ''' <summary>
    ''' A string carrying an offset, such as 10:00 at +08:00, is first normalised to 02:00 UTC. It
    ''' is then shifted into this machine's time zone.
    ''' </summary>
    Private Function AdjustTimeFromISO8601_To_LocalTime(ByVal timeUpdateStr As String) As DateTime
        Dim utcTime = DateTime.Parse(timeUpdateStr, Nothing, System.Globalization.DateTimeStyles.AdjustToUniversal)
        Return utcTime.ToLocalTime
    End Function

    ''' <summary>
    ''' Each confirmed change reads the settings from the database and builds a new service. The
    ''' form closes only when ChangeDriver returns True. A False result leaves it open with no
    ''' message.
    ''' </summary>
    Private Sub ChangeDriverLalamoveAPI(ByVal reason As ChangeDriverReasonEnum)
        Dim messageResult = ShowConfirmDialog(String.Format("Are you sure you want to change driver? ({0})", _driverID))
        If messageResult = DialogResult.Yes Then
            Try

                Dim setting As New LalamoveSetting
                setting.GetSettingFromDatabase()
                Dim lalamoveService As New LalamoveServiceV3(setting.baseUrl, setting.apiVersion, setting.apiKey, setting.secret, setting.UN_Locode)
                Dim result = lalamoveService.ChangeDriver(_orderRef, _driverID, reason)
                If result = True Then
                    ShowWaitDialog("Driver Changed successfully.", True, "")
                    Me.Close()
                End If
            Catch aex As AggregateException
                Dim newExceptionMsg = "Failed to change driver."
                ' Aggregate failures from the service call go to the dedicated handler with this
                ' message. Every other exception is logged through CatchError.
                LalamoveV3WebExceptionHandling.HandleAggregateException_ChangeDriver(aex, newExceptionMsg)
            Catch ex As Exception
                CatchError("97200", "Failed to change driver", ex.ToString)

            End Try

        End If
    End Sub

End Class
