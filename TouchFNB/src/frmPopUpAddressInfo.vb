' Lets the user edit one Lalamove stop, either the pickup point or a drop-off point, with its
' address, optional coordinates, contact name, phone and remark, and hands the results back
' through public properties. The caller sets those properties, the document list, the
' document-to-stop dictionary and parent_SmartucLalamoveStop before showing the form, and
' form_Shown copies them into the editors. For a drop-off, the nested InitController builds one
' check box per document number and locks the boxes that other stops already hold; ticking a box
' can fill an empty address from the AcCSM shipping data. The geocode button fills the coordinates
' from a database-cached Google Maps lookup, and only Confirm writes the editor values back before
' closing.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Net
Imports System.Text
Imports DevExpress.XtraEditors
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class frmPopUpAddressInfo
    ''' <summary>
    ''' The flag picks the pickup or drop-off layout in form_Shown. DocumentNoSelected starts as an
    ''' empty array so the loop in InitializeDocumentNoCheckEditGroup can iterate it even when the
    ''' caller never sets it. The Google Maps setting is loaded once here and later read by the
    ''' geocode button and by the coordinate visibility logic.
    ''' </summary>
    Sub New(IsPickUpLocation As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _IsPickupLocation = IsPickUpLocation
        'Default value:
        DocumentNoSelected = New String() {}

        Dim setting = New GoogleMapApiSetting
        setting.LoadFromDatabase()
        _GoogleMapApiSetting = setting

        If DefaultSetting.sSysTheme <> "Default" Then
            Call LoadCustomTheme()
        End If

    End Sub
    ''' <summary>
    ''' Only called when the system theme is not "Default", so otherwise the designer colours stay.
    ''' </summary>
    Public Sub LoadCustomTheme()
        Me.pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.btn_Confirm.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' The stop control that opened this form. SetDocumentNoControlIsEnable compares it by
    ''' reference, so documents held by this same stop stay selectable.
    ''' </summary>
    Public parent_SmartucLalamoveStop As SmartucLalamoveStop

    Public Property Address As String
    Public Property Longitude As String
    Public Property Latitude As String
    Public Property ContactName As String
    Public Property PhoneNumber As String
    Private _userRemark As String
    ''' <summary>
    ''' Every assignment also recomputes LalamoveGeneratedRemark from the currently ticked boxes.
    ''' Because GenerateLalamoveRemarkFromUserRemark returns the remark as is, the generated remark
    ''' ends up equal to the user remark.
    ''' </summary>
    Property UserRemark As String
        Set(value As String)
            _userRemark = value
            LalamoveGeneratedRemark = GenerateLalamoveRemarkFromUserRemark(UserRemark, GetSelectedDocumentNo())
        End Set
        Get
            Return _userRemark
        End Get
    End Property
    Property LalamoveGeneratedRemark As String
    Public Property DocumentNoSelected As String()
    ''' <summary>
    ''' Maps each document number to the stop control that has claimed it. It must be assigned
    ''' before the form is shown, because form_Shown uses it to lock boxes.
    ''' </summary>
    Property DocNo_UcControl_Dictionary As Dictionary(Of String, SmartucLalamoveStop)
        Get
            Return _DocNo_UcControl_Dictionary
        End Get
        Set(value As Dictionary(Of String, SmartucLalamoveStop))
            _DocNo_UcControl_Dictionary = value
        End Set
    End Property
    ''' <summary>
    ''' Built during field initialisation with a back reference to this form, so its methods can
    ''' reach the form's private controls and methods.
    ''' </summary>
    Dim _InitController As New InitController(Me)
#Region "UI Control method"

    Dim _GoogleMapApiSetting As GoogleMapApiSetting
    Private _DocNo_UcControl_Dictionary As Dictionary(Of String, SmartucLalamoveStop)
    ''' <summary>
    ''' Set only through UpdateDocumentNoList. If it is still Nothing when the form is shown, the
    ''' document panel stays empty.
    ''' </summary>
    Dim _DocumentNoList As String()
    Dim _IsPickupLocation As Boolean
    ''' <summary>
    ''' The editors are filled on Shown rather than in the constructor, so properties the caller
    ''' assigns after New are picked up.
    ''' </summary>
    Private Sub form_Shown() Handles Me.Shown

        tb_Address.Text = Address
        tb_Longitude.Text = Longitude
        tb_Latitude.Text = Latitude
        tb_ContactName.Text = ContactName
        tb_PhoneNo.Text = PhoneNumber
        ME_Remark.Text = UserRemark

        Dim ObjName_text As String = "{0} Name"

        'Show Dialogbox for pickup location.
        If _IsPickupLocation Then
            Dim senderName As String = String.Format(ObjName_text, "Your (business)")
            LCI_Name.Text = senderName
            LCI_DropOffDocNo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCI_Remark.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LCI_GeneratedRemark.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.Size = New Size(1200, 450)
        Else
            Dim recepientName As String = String.Format(ObjName_text, "Recipient")
            LCI_Name.Text = recepientName
            ' The boxes must exist before the next call, because locking searches the panel for
            ' them.
            _InitController.InitializeDocumentNoCheckEditGroup(_DocumentNoList)
            _InitController.SetDocumentNoControlIsEnable(_DocNo_UcControl_Dictionary)
            Me.Size = New Size(1200, 600)

        End If


        ' Ticking the box raises CheckedChanged, which shows the coordinate fields. This happens
        ' only when the value actually changes.
        If Not String.IsNullOrWhiteSpace(Longitude) And Not String.IsNullOrWhiteSpace(Latitude) Then
            chk_UseGeoCoordinate.Checked = True
        End If


        Me.CenterToScreen()
    End Sub
    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
                Exit Select
        End Select
    End Sub
    Private Sub frm_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing


    End Sub
#End Region

    ''' <summary>
    ''' Nothing is written back unless validation passes. The form stays open so the user can
    ''' correct the input.
    ''' </summary>
    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        'added in check validation:
        Dim validate = CheckUserInputValidation()
        If validate = False Then Exit Sub

        Address = tb_Address.Text.Trim()
        ' Keeps coordinates only when the checkbox is ticked and both values are present;
        ' otherwise both become Nothing.
        SetCoordinationFromInput(tb_Longitude.Text, tb_Latitude.Text)
        ContactName = tb_ContactName.Text.Trim

        Dim phoneNO = tb_PhoneNo.Text.Trim
        ' The phone number is normalised by the helper before it is stored, so the caller gets the
        ' converted form, not the raw text.
        phoneNO = LalamoveV3_ContactPhoneHelper.HandleMalaysiaPhoneNo(phoneNO)
        PhoneNumber = phoneNO

        ' The setter first computes a generated remark, and the next assignments then replace
        ' DocumentNoSelected and LalamoveGeneratedRemark with the form's own values. Keep this
        ' order so the editor's generated text is what survives.
        UserRemark = ME_Remark.Text.Trim
        DocumentNoSelected = GetSelectedDocumentNo()
        LalamoveGeneratedRemark = Me_GeneratedRemark.Text.Trim

        Me.Close()
    End Sub

    ''' <summary>
    ''' Regenerates the preview remark on each edit, using whichever document boxes are ticked at
    ''' that moment.
    ''' </summary>
    Private Sub ME_Remark_EditValueChanged(sender As Object, e As EventArgs) Handles ME_Remark.EditValueChanged
        UserForm_GenerateRemarkedBaseOnSelectedDocNo(GetSelectedDocumentNo())
    End Sub


    Private Sub frmPopUpAddressInfo_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' The Finally block closes the wait dialog on every exit path, including the early exit for an
    ''' empty key and a WebException. Only WebException is handled here; any other exception
    ''' propagates after Finally runs.
    ''' </summary>
    Private Sub btn_GetGeocode_Click(sender As Object, e As EventArgs) Handles btn_GetGeocode.Click
        Try

            FuncLib.ShowWaitDialog("Getting Geo coordinates...", False, "")
            Dim apiKey = _GoogleMapApiSetting.GoogleMapApiKey
            If (String.IsNullOrWhiteSpace(apiKey)) Then
                FuncLib.ShowWaitDialog("GoogleMap ApiKey is empty, can't get coordinates.", True, "")
                Exit Sub
            End If
            Dim GoogleMapAPIcache As New GoogleMapApiDatabaseCacheManager(apiKey)
            Dim addressInput = tb_Address.Text.Trim

            ' Database cached version to reduce the API call spam.
            Dim geocodeResponse As GoogleAPIGeoCodeResponse = GoogleMapAPIcache.GetGeoCodeByAddress(addressInput)

            'Close waiting dialog.
            FuncLib.CloseWaitDialog(Me)

            ' The user picks one of the geocode results in a second dialog. If nothing is
            ' selected, the text boxes keep their current values.
            Using newfrm As New frmPopupConfirmGeocode(geocodeResponse)
            newfrm.ShowDialog()
            If (newfrm.GeocodeSelectedResult IsNot Nothing) Then
                Dim selectResult = newfrm.GeocodeSelectedResult
                Dim lat = selectResult.Latitude
                Dim [long] = selectResult.Longitude
                ' InvariantCulture always writes a dot as the decimal separator, so 3.139 never
                ' becomes "3,139" under a comma-decimal culture.
                tb_Latitude.Text = lat.ToString(System.Globalization.CultureInfo.InvariantCulture)
                tb_Longitude.Text = [long].ToString(System.Globalization.CultureInfo.InvariantCulture)
            End If
            End Using

        Catch ex As WebException
            LalamoveWebExceptionHandling.HandleLalamoveWebException(ex)

        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try


    End Sub

    ''' <summary>
    ''' Shows the coordinate fields when ticked and hides them when cleared.
    ''' </summary>
    Private Sub chk_UseGeoCoordinate_CheckedChanged(sender As Object, e As EventArgs) Handles chk_UseGeoCoordinate.CheckedChanged
        Dim isChecked = chk_UseGeoCoordinate.Checked
        If isChecked Then
            SetCoordinateLayoutControlVisible(True)
        Else
            SetCoordinateLayoutControlVisible(False)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ClosePopupForm()
    End Sub
    ''' <summary>
    ''' Closes only on Yes. No property is updated, so the caller still sees the values it passed
    ''' in.
    ''' </summary>
    Private Sub ClosePopupForm()
        Dim ans = FuncLib.ShowConfirmDialog("Are you sure you want to cancel?")
        If ans = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Checks every required field before reporting, so one message lists all missing items.
    ''' Coordinates and remark are not checked.
    ''' </summary>
    Private Function CheckUserInputValidation() As Boolean

        Dim sb = New StringBuilder("Invalid form input, see message below: ")
        sb.AppendLine()
        Dim isvalid As Boolean = True

        Dim addressInput = tb_Address.Text.Trim
        If String.IsNullOrWhiteSpace(addressInput) Then
            isvalid = False
            sb.AppendLine("Address is missing.")
        End If

        Dim ContactName = tb_ContactName.Text.Trim
        If String.IsNullOrWhiteSpace(ContactName) Then
            isvalid = False
            sb.AppendLine("Name is missing.")
        End If

        Dim PhoneNo = tb_PhoneNo.Text.Trim
        If String.IsNullOrWhiteSpace(PhoneNo) Then
            isvalid = False
            sb.AppendLine("Phone number is missing.")
        End If

        If isvalid = False Then
            FuncLib.ShowTrxMemoDialog(sb.ToString, True, False)
        End If

        Return isvalid
    End Function
    ''' <summary>
    ''' Values are trimmed but not parsed as numbers. If either one is blank, both are cleared, so a
    ''' lone value never survives: longitude "101.69" with latitude "" gives Nothing for both.
    ''' </summary>
    Private Sub SetCoordinationFromInput(longitudeInput As String, latitudeInput As String)
        If Not chk_UseGeoCoordinate.Checked Then
            Longitude = Nothing
            Latitude = Nothing
            Exit Sub
        Else
            Dim lng = longitudeInput.Trim
            Dim lat = latitudeInput.Trim

            Dim isLngEmpty As Boolean = String.IsNullOrWhiteSpace(lng)
            Dim isLatEmpty As Boolean = String.IsNullOrWhiteSpace(lat)

            If isLngEmpty Or isLatEmpty Then
                Longitude = Nothing
                Latitude = Nothing
            Else
                Longitude = lng
                Latitude = lat
            End If
        End If

    End Sub
    Private Sub UserForm_GenerateRemarkedBaseOnSelectedDocNo(selectedDocNos As String())
        Dim remarkInput = ME_Remark.Text.Trim
        Me_GeneratedRemark.Text = GenerateLalamoveRemarkFromUserRemark(remarkInput, selectedDocNos)
    End Sub
    ''' <summary>
    ''' Returns the user remark unchanged. The selected documents do not alter the result.
    ''' </summary>
    Private Function GenerateLalamoveRemarkFromUserRemark(userRemarkInput As String, DocumentNoSelectedArray As String()) As String
        Return userRemarkInput
    End Function
    ''' <summary>
    ''' Collects the EditValue of each ticked CheckEdit in panel order. A ticked box's EditValue is
    ''' its ValueChecked, which InitController sets to the document number. The exact type
    ''' comparison skips controls of any other type, including subclasses.
    ''' </summary>
    Private Function GetSelectedDocumentNo() As String()
        Dim list As New List(Of String)
        For Each item As Control In Me.FLP_DropOffDocumentNo.Controls
            If Not item.GetType = GetType(CheckEdit) Then Continue For
            Dim ce As CheckEdit = CType(item, CheckEdit)
            If ce.Checked Then
                list.Add(CStr(ce.EditValue))
            End If
        Next
        Return list.ToArray
    End Function
    ''' <summary>
    ''' Must be called before the form is shown, because form_Shown builds the boxes from this
    ''' array.
    ''' </summary>
    Public Sub UpdateDocumentNoList(documentList As String())
        _DocumentNoList = documentList
    End Sub

    ''' <summary>
    ''' Uses the same exact-type filter as GetSelectedDocumentNo, so both methods see the same set
    ''' of boxes.
    ''' </summary>
    Private Function GetCheckEditItemInFlowLayoutPanel_DocumentNo() As CheckEdit()
        Dim list As New List(Of CheckEdit)

        For Each item As Control In Me.FLP_DropOffDocumentNo.Controls
            If item.GetType = GetType(CheckEdit) Then
                Dim ce As CheckEdit = CType(item, CheckEdit)
                list.Add(ce)
            End If
        Next
        Return list.ToArray
    End Function
    ''' <summary>
    ''' The geocode button appears only when the Google Maps API is enabled, but it is always hidden
    ''' along with the coordinate fields when they are turned off.
    ''' </summary>
    Private Sub SetCoordinateLayoutControlVisible(IsVisible As Boolean)
        If IsVisible = True Then
            Me.lci_Latitude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Me.lci_Longitude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            If _GoogleMapApiSetting.IsEnabledGoogleMapApi Then
                Me.LCI_btnGetGeocode.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If


        Else
            Me.LCI_btnGetGeocode.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.lci_Latitude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.lci_Longitude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If

    End Sub


    ''' <summary>
    ''' Builds and manages the document-number check boxes, reading and writing the form's controls
    ''' through the stored form reference.
    ''' </summary>
    Private Class InitController
        Private _mainFrm As frmPopUpAddressInfo
        Public Sub New(frm As frmPopUpAddressInfo)
            _mainFrm = frm
        End Sub
        ''' <summary>
        ''' Clears the panel and adds one box per document, with text, checked value, tag and name
        ''' all set to the number. The handler is attached before a box is pre-ticked from
        ''' DocumentNoSelected. Ticking it therefore fires the handler, which regenerates the remark
        ''' and may fill an empty address from AcCSM.
        ''' </summary>
        Sub InitializeDocumentNoCheckEditGroup(DocumentNoArray As String())
            _mainFrm.FLP_DropOffDocumentNo.Controls.Clear()
            If Not DocumentNoArray Is Nothing Then
                For Each DocNo As String In DocumentNoArray
                    Dim ceItem As New CheckEdit
                    ceItem.Text = DocNo
                    ceItem.Properties.ValueChecked = DocNo
                    ceItem.Tag = DocNo
                    Dim n = "ce_" & DocNo
                    ceItem.Name = n
                    ceItem.Size = ceItem.CalcBestSize()
                    ceItem.Checked = False
                    _mainFrm.FLP_DropOffDocumentNo.Controls.Add(ceItem)
                    AddHandler ceItem.CheckedChanged, AddressOf ceItem_DocumentNo_CheckedChanged

                    Dim IsContain As Boolean = False
                    For Each Docno_Selected As String In _mainFrm.DocumentNoSelected
                        If DocNo.Equals(Docno_Selected) Then
                            IsContain = True
                            Exit For
                        End If
                    Next
                    If IsContain Then ceItem.Checked = True
                Next
            End If

        End Sub

        ''' <summary>
        ''' Each tick or untick refreshes the remark preview. The lookup runs only for a newly
        ''' ticked box while the address is blank, so a typed address is never replaced. Name and
        ''' phone are overwritten whenever the lookup runs, even if they already hold text.
        ''' </summary>
        Public Sub ceItem_DocumentNo_CheckedChanged(sender As Object, e As EventArgs)
            Dim DocSelectedArray = _mainFrm.GetSelectedDocumentNo()
            _mainFrm.UserForm_GenerateRemarkedBaseOnSelectedDocNo(DocSelectedArray)

            Dim CE As CheckEdit = DirectCast(sender, CheckEdit)
            If CE.Checked And String.IsNullOrWhiteSpace(_mainFrm.tb_Address.Text) Then

                Dim shipInfo As AcCSMShippingInfo = GetShippingInfoFromAcCSM(CE.Text) 'Note our "text" is equilvent to DocNo
                If shipInfo Is Nothing Then Exit Sub

                _mainFrm.tb_Address.Text = shipInfo.Address
                _mainFrm.tb_ContactName.Text = shipInfo.Name
                _mainFrm.tb_PhoneNo.Text = shipInfo.PhoneNo

            End If

        End Sub

        Private Class AcCSMShippingInfo
            Public Property Address As String
            Public Property Name As String
            Public Property PhoneNo As String

            Public Sub New(Address As String, shipName As String, shipPhoneNo As String)
                Me.Address = Address
                Me.Name = shipName
                Me.PhoneNo = shipPhoneNo
            End Sub

        End Class
        ''' <summary>
        ''' Takes only the first row the query returns and gives Nothing when there are none. The
        ''' four address lines are joined with spaces and trimmed: "12 Jalan", "", "", "" becomes
        ''' "12 Jalan", though blank middle lines leave double spaces. The phone is Tel1 unless that
        ''' is blank, then Tel2.
        ''' </summary>
        Private Function GetShippingInfoFromAcCSM(SelectedDocNo As String) As AcCSMShippingInfo
            Dim tbAdapter As New LalamoveDataSetTableAdapters.AcCSMTableAdapter
            Dim csmTable = tbAdapter.GetDataByLikeDocNo(SelectedDocNo)
            If csmTable.Rows.Count > 0 Then
                Dim row As LalamoveDataSet.AcCSMRow = CType(csmTable.Rows(0), LalamoveDataSet.AcCSMRow)

                'Get Shipping Address:
                Dim ship1 = row.Item(csmTable.ShipAddress1Column).ToString()
                Dim ship2 = row.Item(csmTable.ShipAddress2Column).ToString()
                Dim ship3 = row.Item(csmTable.ShipAddress3Column).ToString()
                Dim ship4 = row.Item(csmTable.ShipAddress4Column).ToString()
                Dim shippingAddress = String.Join(" ", New String() {ship1, ship2, ship3, ship4})
                shippingAddress = shippingAddress.Trim()

                Dim contactName = row.Item(csmTable.CustomerNameColumn).ToString()
                Dim telNo1 = row.Item(csmTable.ShipTel1Column).ToString()
                Dim telNo2 = row.Item(csmTable.ShipTel2Column).ToString()
                Dim shippingTelNo = If(String.IsNullOrWhiteSpace(telNo1), telNo2, telNo1)

                Return New AcCSMShippingInfo(shippingAddress, contactName, shippingTelNo)
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Nothing happens for a null or empty dictionary. Entries owned by this form's own parent
        ''' stop (same object reference) are skipped; every other entry's document box gets locked.
        ''' </summary>
        Sub SetDocumentNoControlIsEnable(docNo_UcControl_Dictionary As Dictionary(Of String, SmartucLalamoveStop))
            If docNo_UcControl_Dictionary Is Nothing Then Exit Sub
            If docNo_UcControl_Dictionary.Count < 1 Then Exit Sub

            Dim currentUCparent = _mainFrm.parent_SmartucLalamoveStop
            For Each kvp As KeyValuePair(Of String, SmartucLalamoveStop) In docNo_UcControl_Dictionary
                Dim UCparent As SmartucLalamoveStop = kvp.Value
                If UCparent Is currentUCparent Then
                    'Do nothing (don't disable it self control)
                Else
                    SetCheckEditIsReadOnlyAndChangeLabel(kvp)
                End If
            Next
        End Sub
        ''' <summary>
        ''' A matching box is made read-only and disabled, and the other stop's description is
        ''' appended, so box "D1" held by a stop labelled "Stop 2" reads "D1 (Stop 2)". The box is
        ''' then resized to fit the longer text.
        ''' </summary>
        Private Sub SetCheckEditIsReadOnlyAndChangeLabel(kvp As KeyValuePair(Of String, SmartucLalamoveStop))
            'Label shows which Delivery/PickUp notes they are playing.
            Dim docNoString As String = kvp.Key
            Dim UCparent As SmartucLalamoveStop = kvp.Value
            Dim labelString = UCparent.lbl_StopDescription.Text

            Dim ces = _mainFrm.GetCheckEditItemInFlowLayoutPanel_DocumentNo
            For Each ce As CheckEdit In ces
                Dim valueCed As String = CStr(ce.Properties.ValueChecked)
                ' This is an exact test. A box is locked whenever its document number equals
                ' the key string held by another stop.
                If docNoString.Equals(valueCed) Then
                    ce.ReadOnly = True
                    ce.Enabled = False

                    Dim previousText As String = ce.Text
                    Dim addOnText As String = String.Format(" ({0})", labelString)

                    ce.Text = previousText & addOnText
                    ce.Size = ce.CalcBestSize()

                End If
            Next


        End Sub

        ''' <summary>
        ''' Writes the default only when the control's text is null, empty or whitespace, so
        ''' existing input is kept.
        ''' </summary>
        Private Sub FillDefaultValueTextBoxIfEmpty(textEditControl As Windows.Forms.Control, DefaultValue As String)
            If String.IsNullOrWhiteSpace(textEditControl.Text) Then
                textEditControl.Text = DefaultValue
            End If
        End Sub

    End Class


End Class
