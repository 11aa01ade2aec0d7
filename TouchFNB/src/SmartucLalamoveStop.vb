' A user control for one pickup or drop-off stop that holds its address, coordinates, contact and
' remark values and mirrors them into a pop-up address form it creates and owns. The labelled
' constructors create the pop-up and, for a pickup stop, fill blank contact and address values
' from the company profile and delivery settings before pushing them into the pop-up. The address
' button shows the pop-up modally, copies its values back and then invokes an optional callback.
' The remove button detaches the control from its parent and then invokes another optional
' callback.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class SmartucLalamoveStop
    Public Const PREFIX_NAME As String = "ucLalamoveStop_"

    ''' <summary>
    ''' Only the constructors that take a label create this form. After the parameterless
    ''' constructor it stays Nothing, and every member that reads or writes it would then fail.
    ''' </summary>
    Private _popUpFrm As frmPopUpAddressInfo
    Public Property Address As String
    Public Property Longitude As String
    Public Property Latitude As String
    Public Property ContactName As String
    Public Property ContactPhoneNumber As String
    Public Property UserRemark As String
    Public Property LalamoveGeneratedRemark As String
    Public Property StopIndex As Integer = 0
    'assign by Lalamove API reply
    Public Property LalamoveStopId As String

    ''' <summary>
    ''' Reads and writes go straight through to the pop-up, so this control keeps no copy of the
    ''' selection.
    ''' </summary>
    Public Property SelectedDocNoDropOff As String()
        Get
            Return _popUpFrm.DocumentNoSelected
        End Get
        Set(value As String())
            _popUpFrm.DocumentNoSelected = value
        End Set
    End Property

    ''' <summary>
    ''' Hands the shared dictionary of string keys to stop controls to the pop-up by reference.
    ''' </summary>
    Public Sub SetOrderSelected_ucLalamoveForms_Dic(OrderSelected_ucLalamoveForm_Dic As Dictionary(Of String, SmartucLalamoveStop))
        _popUpFrm.DocNo_UcControl_Dictionary = OrderSelected_ucLalamoveForm_Dic
    End Sub


    <Category("Misc"), Description("Indicate whether this stop can be delete. Show 'Remove' button if true.")>
    Public Property CanBeDelete As Boolean = True

    <Category("Misc"), Description("Text Label of this stop."), DefaultValue("Destination#1")>
    Public Property labelText As String = "Destination#1"

    Private _RaiseEventWhenRemoved As Action
    Private _RaiseEventAfterPopUpAddressInfo As Action
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim width As Integer = Screen.PrimaryScreen.Bounds.Width * 0.75
        Dim height As Integer = Me.Size.Height

        Me.Size = New Size(width, height)
    End Sub

    Sub New(textLabel As String, IsPickUpLocation As Boolean, StopIndex As Integer)
        Me.New
        ' The pop-up must exist before the pickup defaults run, because that method ends by
        ' pushing values into it.
        _popUpFrm = New frmPopUpAddressInfo(IsPickUpLocation)
        If IsPickUpLocation Then Initialize_PickUpLocation_DefaultValue()
        ' The control name is the prefix plus the label, so a label of "Destination#1" gives
        ' "ucLalamoveStop_Destination#1".
        Me.Name = PREFIX_NAME & textLabel
        labelText = textLabel
        lbl_StopDescription.Text = textLabel
        _popUpFrm.Text = textLabel
        Me.StopIndex = StopIndex
    End Sub

    Sub New(textLabel As String, IsPickUpLocation As Boolean, StopIndex As Integer, RaiseEventWhenRemoved As Action)
        Me.New(textLabel, IsPickUpLocation, StopIndex)
        _RaiseEventWhenRemoved = RaiseEventWhenRemoved
    End Sub

    Sub New(textLabel As String, IsPickUpLocation As Boolean, StopIndex As Integer, RaiseEventWhenRemoved As Action, RaiseEventAfterPopUp As Action)
        Me.New(textLabel, IsPickUpLocation, StopIndex, RaiseEventWhenRemoved)
        _RaiseEventAfterPopUpAddressInfo = RaiseEventAfterPopUp
    End Sub


    Public Sub Initialize_PickUpLocation_DefaultValue()
        Dim sysCompanyProfileDT As New LalamoveDataSet.SysCompanyProfileDataTable
        Try
            sysCompanyProfileDT = LalamoveDBRepo.GetSysCompanyProfile()
        Catch ex As Data.ConstraintException
            FuncLib.InsertError("97200", "Error fetching SysCompanyProfileDataTable table, Initialize_PickUpLocation_DefaultValue", ex.ToString)
            sysCompanyProfileDT = New LalamoveDataSet.SysCompanyProfileDataTable
        End Try

        If sysCompanyProfileDT IsNot Nothing AndAlso sysCompanyProfileDT.Rows.Count > 0 Then
            Dim sysCompanyProfileDR As DataRow = sysCompanyProfileDT.Rows(0)

            Dim companyName As String = sysCompanyProfileDR(sysCompanyProfileDT.CompanyNameColumn).ToString
            Dim carSearchTerm1 As String = sysCompanyProfileDR(sysCompanyProfileDT.CARSearchTerm1Column).ToString
            Dim carST1_Value As String = If(IsDBNull(carSearchTerm1), String.Empty, carSearchTerm1)
            ' CARSearchTerm1 is preferred when it is not blank, otherwise the company name is
            ' used. A ContactName that is already set is never overwritten.
            Dim default_CompanyName As String = If(String.IsNullOrWhiteSpace(carST1_Value), companyName, carST1_Value)
            Dim defaultContactName As String = $"{default_CompanyName}"
            If String.IsNullOrWhiteSpace(Me.ContactName) Then Me.ContactName = defaultContactName

            Dim defaultContactPhoneNumber As String = GetCompanyPhoneNo(sysCompanyProfileDT)
            ' A company with no mobile number leaves the phone blank for the user to fill in.
            If defaultContactPhoneNumber <> "" Then defaultContactPhoneNumber = LalamoveV3_ContactPhoneHelper.HandleMalaysiaPhoneNo(defaultContactPhoneNumber)
            If String.IsNullOrWhiteSpace(Me.ContactPhoneNumber) Then Me.ContactPhoneNumber = defaultContactPhoneNumber
        End If

        ' The settings address is applied only when Address is still blank, so an address set
        ' before this call survives.
        Dim isSet_Address As Boolean = False
        If Not String.IsNullOrWhiteSpace(Me.Address) Then isSet_Address = True

        Dim LalamoveSetting As LalamoveSetting
        LalamoveSetting = New LalamoveSetting
        LalamoveSetting = LalamoveSetting.GetSettingFromDatabase()
        ' The default address is the trade name and the POS address joined by a space, together
        ' with the POS coordinates.
        If LalamoveSetting IsNot Nothing AndAlso Not isSet_Address Then Call Me.SetAddress($"{LalamoveSetting.TradeName} {LalamoveSetting.POSAddress}", LalamoveSetting.POSLongitude, LalamoveSetting.POSLatitude)

        ' Pushes the resulting values, whether defaults or earlier ones, into the pop-up so it
        ' opens pre-filled.
        SetPropertiesIntoPopUpAddressInfo()
    End Sub

    Public Sub SetPropertiesIntoPopUpAddressInfo()
        _popUpFrm.ContactName = Me.ContactName
        _popUpFrm.PhoneNumber = Me.ContactPhoneNumber

        'Prepare Data for Latitude & Longitude
        _popUpFrm.Latitude = Me.Latitude
        _popUpFrm.Longitude = Me.Longitude

        'Prepare Data for Address
        _popUpFrm.Address = Me.Address

        'Prepare Data for UserRemark
        _popUpFrm.UserRemark = Me.UserRemark
    End Sub

    ''' <summary>
    ''' If the marker text appears, everything from the last CRLF onward is dropped. For example,
    ''' "Fragile" &amp; vbCrLf &amp; "DocumentNo to drop off / deliver: A1" becomes "Fragile". The
    ''' marker is removed only when it sits on the final line, and with no line break after position
    ''' 0 the result is empty.
    ''' </summary>
    Public Function CleanGeneratedRemark(remarks As String) As String
        If String.IsNullOrWhiteSpace(remarks) Then Return String.Empty

        Dim cleanedRemark As String = remarks

        If cleanedRemark.Contains("DocumentNo to drop off / deliver") Then
            Dim lastIndex As Integer = cleanedRemark.LastIndexOf(vbCrLf)
            If lastIndex > 0 Then
                cleanedRemark = cleanedRemark.Remove(lastIndex)
            Else
                cleanedRemark = ""
            End If
        End If

        Return cleanedRemark
    End Function

    Private Function GetCompanyPhoneNo(sysCompanyProfileDT As LalamoveDataSet.SysCompanyProfileDataTable) As String
        ' Reads row 0 without checking, so it relies on its caller having confirmed that the table
        ' has rows.
        Dim companyProfileDR As DataRow = sysCompanyProfileDT.Rows(0)

        Dim companyPhoneNumber As String = companyProfileDR(sysCompanyProfileDT.CARMobileColumn).ToString

        ' Removes every character that is not a letter, digit or underscore, so "+60 12-345 6789"
        ' becomes "60123456789".
        Dim convertedPhoneNo As String = Regex.Replace(companyPhoneNumber, "\W", "")

        Return convertedPhoneNo
    End Function

    ''' <summary>
    ''' This runs on every visibility change, whether showing or hiding, and refreshes the button
    ''' text, the remove button and the label from the properties.
    ''' </summary>
    Private Sub ucLalamove_Shown(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        SetBtnEdit_Address_DisplayUI(Me.Address, Me.Longitude, Me.Latitude)
        Me.btn_RemoveStop.Visible = CanBeDelete
        Me.lbl_StopDescription.Text = labelText
    End Sub

    Private Sub textbox_Click(sender As Object, e As EventArgs) Handles btnEdit_Address.Click
        ShowPopUpAddressInfo()
    End Sub

    Private Sub ShowPopUpAddressInfo()
        _popUpFrm.parent_SmartucLalamoveStop = Me
        ' Blocks until the pop-up closes. However it closed, its values are then copied back and
        ' replace this control's properties.
        _popUpFrm.ShowDialog(Me)

        'Get the value from Popup Form. 
        SetAddress(_popUpFrm.Address, _popUpFrm.Longitude, _popUpFrm.Latitude)
        Me.ContactPhoneNumber = _popUpFrm.PhoneNumber
        Me.ContactName = _popUpFrm.ContactName
        Me.UserRemark = _popUpFrm.UserRemark
        Me.LalamoveGeneratedRemark = _popUpFrm.LalamoveGeneratedRemark

        ' The callback runs after the copy, so it sees the updated values.
        If _RaiseEventAfterPopUpAddressInfo IsNot Nothing Then
            _RaiseEventAfterPopUpAddressInfo.Invoke()
        End If
    End Sub

    Private Sub btn_RemoveStop_Click(sender As Object, e As EventArgs) Handles btn_RemoveStop.Click
        ' Requires that the control is currently inside a parent. The callback runs after removal,
        ' so the parent's control list no longer contains this stop.
        Dim parentControl As Control = Me.Parent
        parentControl.Controls.Remove(Me)

        If _RaiseEventWhenRemoved IsNot Nothing Then
            _RaiseEventWhenRemoved.Invoke()
        End If
    End Sub

    Private Sub SmartucLalamoveStop_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Null-conditional because a control built with the parameterless constructor has no
        ' pop-up.
        _popUpFrm?.Dispose()
    End Sub

    Private Sub SetAddress(Address As String, Longitude As String, Latitude As String)
        Me.Address = Address
        ' Blank coordinates are stored as Nothing rather than as whitespace.
        Me.Longitude = If(String.IsNullOrWhiteSpace(Longitude), Nothing, Longitude)
        Me.Latitude = If(String.IsNullOrWhiteSpace(Latitude), Nothing, Latitude)

        SetBtnEdit_Address_DisplayUI(Me.Address, Me.Longitude, Me.Latitude)
    End Sub

    Private Sub SetBtnEdit_Address_DisplayUI(Address As String, Longitude As String, Latitude As String)
        Dim coordinate As String = String.Empty
        ' Coordinates are shown only when both are present. The button shows the address when
        ' there is one, otherwise "lng, lat" such as "101.69, 3.14", otherwise nothing.
        If Not (String.IsNullOrWhiteSpace(Longitude) Or String.IsNullOrWhiteSpace(Latitude)) Then coordinate = $"{Longitude}, {Latitude}"

        btnEdit_Address.Text = If(String.IsNullOrWhiteSpace(Address), coordinate, Address)
    End Sub

    ''' <summary>
    ''' Forwards the list of available document numbers to the pop-up, which owns the selection.
    ''' </summary>
    Public Sub UpdateDocumentSelection(DocumentSelectionList As String())
        _popUpFrm.UpdateDocumentNoList(DocumentSelectionList)
    End Sub
End Class
