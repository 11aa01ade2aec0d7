' Manages online orders for the point-of-sale screen: it changes an order's status with the remote
' order service, checks a pickup PIN, and filters and counts the orders shown in the grid. Each
' remote method first logs in with the stored user id, identity and password to get a session
' code, then sends a second JSON POST that carries that code. A successful status update is
' mirrored into the local AcCSM and AcOnlineSalesHist tables in one SQL batch. The tile click
' handlers store the chosen order or payment status, check only the clicked tile, and call
' DoFilterOrderStatus to refilter. DoCountItem writes per-status row counts from the
' AcCSMOnlineOrder table onto the tiles.
Imports BoostApiSDK
Imports System.Net
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Navigation
Imports Newtonsoft.Json

Partial Public Class SmartOnlineOrderList
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The member names, through ToString, are stored in strPaymentStatus as the payment filter
    ''' value; the numeric values are not read in this file.
    ''' </summary>
    Enum PaymentStatusList
        ALL = 1
        PAID = 2
        UNPAID = 3
    End Enum

    ''' <summary>
    ''' Member names are the exact OrderStatus text that DoCountItem compares against; NEW is
    ''' bracketed because New is a Visual Basic keyword.
    ''' </summary>
    Enum OrderStatusList
        [NEW] = 1
        PROCESSING = 2
        READYCOLLECT = 3
        COLLECTED = 4
        REJECTED = 5
        NOTCOLLECT = 6
    End Enum

    Enum AutoRefreshTimeFormatList
        Seconds = 1
        Minutes = 2
        Hours = 3
    End Enum


#Region "INIT"

#End Region

#Region "FUNC/ SUB"
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, so O'Neil becomes
    ''' O''Neil; Nothing becomes an empty string rather than raising an error.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Returns True only when the remote update does not report "fail" and the local SQL batch
    ''' runs. A failed login, a "fail" reply or any exception sets ErrMessage and leaves the default
    ''' False.
    ''' </summary>
    Function DoUpdateOrderStatus(ByRef ErrMessage As String, ByVal OrderID As String, ByVal OrderStatus As String, ByVal DocumentNo As String, Optional ByVal POSReceipt As String = "", Optional ByVal PinNumber As String = "") As Boolean
        Try
            'login
            Dim objLogin As New SolvaDexLogin
            ' A fresh login is made on every call, so the session code is never reused between
            ' updates.
            With objLogin
                .cmd = "login"
                .userid = strUserID
                .postype = "smartpos"
                .posversion = ""
                .identity = strIdentity
                .pwd = strPassword
            End With
            ' Ignoring nulls leaves unset request properties out of the serialized JSON.
            Dim jsonSettings = New JsonSerializerSettings()
            With jsonSettings
                .NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
            End With
            Dim objJson As String = JsonConvert.SerializeObject(objLogin, Formatting.Indented, jsonSettings)

            Dim strSessionCode As String
            Using wc = New WebClient()
                wc.Headers("Content-type") = "application/json"
                Dim input As String = objJson
                ' Encoding.Default is the machine's ANSI code page, and the reply is decoded with
                ' the same encoding.
                Dim binaryData As Byte() = Encoding.Default.GetBytes(input)
                Dim response As Byte() = wc.UploadData(strSolvaDexURL, "POST", binaryData)
                Dim responseText As String = Encoding.Default.GetString(response)
                Dim sSettings = New JsonSerializerSettings()
                With jsonSettings
                    .NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                    .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
                End With
                Dim jLogin As New SolvaDexLoginResult
                jLogin = JsonConvert.DeserializeObject(Of SolvaDexLoginResult)(responseText, sSettings)
                ' Status is compared case-insensitively, so "Pass" also succeeds; a missing status
                ' makes ToLower throw, and the Catch block turns that into the "Error Update"
                ' message.
                If jLogin.status.ToLower = "pass" Then
                    strSessionCode = jLogin.sessioncode
                Else
                    ErrMessage = "Fail to connect SolvaDex." & vbCrLf & "Status Code " & jLogin.statuscode & ": " & jLogin.statusMsg
                    Exit Function
                End If
            End Using

            ' The batch stays empty unless the remote update succeeds, and the check after the
            ' Using block relies on that.
            Dim strSQL As New StringBuilder
            Dim sbErr As New StringBuilder
            Dim objUpdate As New SolvaDexUpdateOrder
            With objUpdate
                .cmd = "updateorder"
                .userid = strUserID
                .postype = "smartpos"
                .identity = strIdentity
                ' The session code from the login above is what authorizes this update request.
                .sessioncode = strSessionCode
                .orderid = OrderID
                .orderstatus = OrderStatus
                .posreceipt = POSReceipt
                .pin = PinNumber
            End With
            Dim requestJson As String = JsonConvert.SerializeObject(objUpdate, Formatting.Indented, jsonSettings)
            Using wc = New WebClient()
                wc.Headers("Content-type") = "application/json"
                Dim binaryData As Byte() = Encoding.Default.GetBytes(requestJson)
                Dim response As Byte() = wc.UploadData(strSolvaDexURL, "POST", binaryData)
                Dim responseText As String = Encoding.Default.GetString(response)
                Dim sSettings = New JsonSerializerSettings()
                With jsonSettings
                    .NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                    .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
                End With
                Dim jorder As New SolvaDexUpdateOrderResult
                jorder = JsonConvert.DeserializeObject(Of SolvaDexUpdateOrderResult)(responseText, sSettings)
                ' Only an exact "fail" (ignoring case) counts as a rejection; any other status is
                ' treated as success and is written locally.
                If jorder.status.ToLower = "fail" Then
                    ErrMessage = "Document No: " & DocumentNo & ", Status Code " & jorder.statuscode & ": " & jorder.statusMsg
                Else
                    ' Local order row takes the new status text, matched by the remote order id.
                    strSQL.AppendLine("UPDATE AcCSM SET OrderStatus = '" & SqlText(OrderStatus) & "' WHERE SolvaDexOrderID = '" & SqlText(OrderID) & "' ")
                    ' The NOT EXISTS guard adds at most one history row for each order and status
                    ' pair, so repeating the same update does not duplicate history.
                    strSQL.AppendLine("INSERT INTO [dbo].[AcOnlineSalesHist]([AcOnlineSalesHistMID],[DocumentNo],[SolvaDexOrderID],[OrderStatus],[EditDate],[EditBy],[CreateBy],[CreateDate]) SELECT '" & System.Guid.NewGuid.ToString & "','" & SqlText(DocumentNo) & "','" & SqlText(OrderID) & "','" & SqlText(OrderStatus) & "'," & FuncLib.stSqlDateTime(Now) & ",'" & SqlText(frmLogin.sCashier) & "','" & SqlText(frmLogin.sCashier) & "'," & FuncLib.stSqlDateTime(Now) & " WHERE NOT EXISTS (SELECT 1 FROM AcOnlineSalesHist WHERE SolvaDexOrderID = '" & SqlText(OrderID) & "' AND OrderStatus = '" & SqlText(OrderStatus) & "')")
                    ' The literal comparison makes this a no-op unless the new status is
                    ' COLLECTED; in that case, every history row of the order gets the final
                    ' document number.
                    strSQL.AppendLine("UPDATE AcOnlineSalesHist SET DocumentNo = '" & SqlText(DocumentNo) & "' WHERE SolvaDexOrderID = '" & SqlText(OrderID) & "' AND 'COLLECTED' = '" & SqlText(OrderStatus) & "'")
                End If
            End Using
            ' Non-empty only when the success branch appended statements, so a remote "fail" skips
            ' the database and returns False.
            If Not String.IsNullOrEmpty(strSQL.ToString) Then
                FuncLib.ExecSQL(strSQL.ToString)
                DoUpdateOrderStatus = True
                Exit Function
            End If
        Catch ex As Exception
            ' Callers get the exception text through ErrMessage; the function then returns False.
            ErrMessage = "Error Update: " & vbCrLf & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Returns True when the PIN check does not report "fail", and False with ErrMessage set when
    ''' it does. A login failure or an exception shows a message box instead and returns False with
    ''' ErrMessage untouched.
    ''' </summary>
    Function DoPreValidatePinNo(ByRef ErrMessage As String, ByVal OrderID As String, ByVal PinNumber As String) As Boolean
        Try
            'login
            Dim objLogin As New SolvaDexLogin
            With objLogin
                .cmd = "login"
                .userid = strUserID
                .postype = "smartpos"
                .posversion = ""
                .identity = strIdentity
                .pwd = strPassword
            End With
            Dim jsonSettings = New JsonSerializerSettings()
            With jsonSettings
                .NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
            End With
            Dim objJson As String = JsonConvert.SerializeObject(objLogin, Formatting.Indented, jsonSettings)

            Dim strSessionCode As String
            Using wc = New WebClient()
                wc.Headers("Content-type") = "application/json"
                Dim input As String = objJson
                Dim binaryData As Byte() = Encoding.Default.GetBytes(input)
                Dim response As Byte() = wc.UploadData(strSolvaDexURL, "POST", binaryData)
                Dim responseText As String = Encoding.Default.GetString(response)
                Dim sSettings = New JsonSerializerSettings()
                With jsonSettings
                    .NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                    .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
                End With
                Dim jLogin As New SolvaDexLoginResult
                jLogin = JsonConvert.DeserializeObject(Of SolvaDexLoginResult)(responseText, sSettings)
                If jLogin.status.ToLower = "pass" Then
                    strSessionCode = jLogin.sessioncode
                Else
                    ' Unlike DoUpdateOrderStatus, a login failure here is shown directly to the
                    ' user rather than passed back through ErrMessage.
                    MessageBox.Show("Fail to connect SolvaDex." & vbCrLf & "Status Code " & jLogin.statuscode & ": " & jLogin.statusMsg, "Login SolvaDex", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Function
                End If
            End Using
            Dim strSQL As New StringBuilder
            Dim sbErr As New StringBuilder
            Dim objUpdate As New SolvaDexPreValidatePinNo
            With objUpdate
                .postype = "smartpos"
                .identity = strIdentity
                ' This request carries no status or receipt, only the order id and PIN, so it
                ' checks the PIN without changing the order.
                .cmd = "prevalidateorderpin"
                .userid = strUserID
                .sessioncode = strSessionCode
                .orderid = OrderID
                .pin = PinNumber
            End With
            Dim requestJson As String = JsonConvert.SerializeObject(objUpdate, Formatting.Indented, jsonSettings)
            Using wc = New WebClient()
                wc.Headers("Content-type") = "application/json"
                Dim binaryData As Byte() = Encoding.Default.GetBytes(requestJson)
                Dim response As Byte() = wc.UploadData(strSolvaDexURL, "POST", binaryData)
                Dim responseText As String = Encoding.Default.GetString(response)
                Dim sSettings = New JsonSerializerSettings()
                With jsonSettings
                    .NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                    .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore
                End With
                Dim jorder As New SolvaDexPreValidatePinNoResult
                jorder = JsonConvert.DeserializeObject(Of SolvaDexPreValidatePinNoResult)(responseText, sSettings)
                ' Only a "fail" status is read as a wrong PIN; the reply's status code and message
                ' are not shown.
                If jorder.status.ToLower = "fail" Then
                    ErrMessage = "The pin number is incorrect."
                    Return False
                Else
                    Return True
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Error Update: " & vbCrLf & ex.Message, "Pre-validate Pin No", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
#End Region

#Region "ACTION"
    ''' <summary>
    ''' The status tiles act as a radio group: each handler checks its own tile and clears the other
    ''' five before refiltering.
    ''' </summary>
    Private Sub btnNewOrder_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnNewOrder.ItemClick
        strOrderStatus = OrderStatusList.NEW.ToString
        btnNewOrder.Checked = True
        btnProcessing.Checked = False
        btnReadyToCollect.Checked = False
        btnCollected.Checked = False
        btnRejected.Checked = False
        btnNotCollect.Checked = False
        ' New and Processing orders allow multi-select, so several can be moved on at once; the
        ' later statuses switch to single selection.
        gvMaster.OptionsSelection.MultiSelect = True
        DoFilterOrderStatus()
    End Sub

    Private Sub btnProcessing_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnProcessing.ItemClick
        OrderStatus = OrderStatusList.PROCESSING.ToString
        btnNewOrder.Checked = False
        btnProcessing.Checked = True
        btnReadyToCollect.Checked = False
        btnCollected.Checked = False
        btnRejected.Checked = False
        btnNotCollect.Checked = False
        gvMaster.OptionsSelection.MultiSelect = True
        DoFilterOrderStatus()
    End Sub

    Private Sub btnReadyToCollect_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnReadyToCollect.ItemClick
        OrderStatus = OrderStatusList.READYCOLLECT.ToString
        btnNewOrder.Checked = False
        btnProcessing.Checked = False
        btnReadyToCollect.Checked = True
        btnCollected.Checked = False
        btnRejected.Checked = False
        btnNotCollect.Checked = False
        ' Ready-to-collect orders are handled one at a time.
        gvMaster.OptionsSelection.MultiSelect = False
        DoFilterOrderStatus()
    End Sub

    Private Sub btnCollected_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnCollected.ItemClick
        OrderStatus = OrderStatusList.COLLECTED.ToString
        btnNewOrder.Checked = False
        btnProcessing.Checked = False
        btnReadyToCollect.Checked = False
        btnCollected.Checked = True
        btnRejected.Checked = False
        btnNotCollect.Checked = False
        gvMaster.OptionsSelection.MultiSelect = False
        DoFilterOrderStatus()
    End Sub

    Private Sub btnRejected_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnRejected.ItemClick
        OrderStatus = OrderStatusList.REJECTED.ToString
        btnNewOrder.Checked = False
        btnProcessing.Checked = False
        btnReadyToCollect.Checked = False
        btnCollected.Checked = False
        btnRejected.Checked = True
        btnNotCollect.Checked = False
        gvMaster.OptionsSelection.MultiSelect = False
        DoFilterOrderStatus()
    End Sub

    Private Sub btnNotCollect_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnNotCollect.ItemClick
        OrderStatus = OrderStatusList.NOTCOLLECT.ToString
        btnNewOrder.Checked = False
        btnProcessing.Checked = False
        btnReadyToCollect.Checked = False
        btnCollected.Checked = False
        btnRejected.Checked = False
        btnNotCollect.Checked = True
        gvMaster.OptionsSelection.MultiSelect = False
        DoFilterOrderStatus()
    End Sub

    ''' <summary>
    ''' The payment tiles are a separate three-way radio group; the order-status filter stays as it
    ''' was when one of them is clicked.
    ''' </summary>
    Private Sub btnAll_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnAll.ItemClick
        strPaymentStatus = PaymentStatusList.ALL.ToString
        btnAll.Checked = True
        btnUnpaid.Checked = False
        btnPaid.Checked = False
        ' Refilters with the new payment value and the current status value.
        DoFilterOrderStatus()
    End Sub

    Private Sub btnUnpaid_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnUnpaid.ItemClick
        strPaymentStatus = PaymentStatusList.PAID.ToString
        btnAll.Checked = False
        btnUnpaid.Checked = True
        btnPaid.Checked = False
        DoFilterOrderStatus()
    End Sub

    Private Sub btnPaid_ItemClick(sender As Object, e As TileItemEventArgs) Handles btnPaid.ItemClick
        strPaymentStatus = PaymentStatusList.UNPAID.ToString
        btnAll.Checked = False
        btnUnpaid.Checked = False
        btnPaid.Checked = True
        DoFilterOrderStatus()
    End Sub
#End Region

    ''' <summary>
    ''' Call after AcCSMOnlineOrder is reloaded so the tile badges match the data. For each status,
    ''' Compute counts the rows whose OrderStatus equals the enum name, for example 3 rows with
    ''' PROCESSING puts "3" on the Processing tile. A status with no rows shows 0.
    ''' </summary>
    Public Sub DoCountItem()
        ' Elements(1) is the tile's second element, which holds the count text.
        btnNewOrder.Elements(1).Text = CStr(CInt(FnbDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "OrderStatus = '" & OrderStatusList.NEW.ToString & "'")))
        btnProcessing.Elements(1).Text = CStr(CInt(FnbDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "OrderStatus = '" & OrderStatusList.PROCESSING.ToString & "'")))
        btnReadyToCollect.Elements(1).Text = CStr(CInt(FnbDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "OrderStatus = '" & OrderStatusList.READYCOLLECT.ToString & "'")))
        btnCollected.Elements(1).Text = CStr(CInt(FnbDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "OrderStatus = '" & OrderStatusList.COLLECTED.ToString & "'")))
        btnRejected.Elements(1).Text = CStr(CInt(FnbDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "OrderStatus = '" & OrderStatusList.REJECTED.ToString & "'")))
        btnNotCollect.Elements(1).Text = CStr(CInt(FnbDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "OrderStatus = '" & OrderStatusList.NOTCOLLECT.ToString & "'")))
    End Sub

    Public Delegate Sub SelectedItemChangedEventHandler()
End Class
