' Lets the user change the expiry date of an existing Razer direct payment link, identified by the
' invoice id passed to the constructor. On load it reads the stored link record and shows its
' current expiry; if there is no record, the form closes. Saving goes through a nested controller.
' The controller rereads the record to get its MsgID, builds an edit request and sends it through
' RazerDirectPaymentService. Only a response with no error code and with response text containing
' "SUCCESS" updates the local record, sets IsPaymentLinkEdited and closes the form, so callers
' should check that property after the form closes.
Imports Newtonsoft.Json
Imports TouchFNB.RazerPayDirectPaymentLink.Request

Public Class frmRazerEditPaymentLinkPopup

    Private _RazerInvoiceId As String

    ''' <summary>
    ''' Stays False unless Razer confirmed the edit and the local row was updated, so the caller can
    ''' tell whether anything changed.
    ''' </summary>
    Public Property IsPaymentLinkEdited As Boolean = False
    Public Sub New(invoidId As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _RazerInvoiceId = invoidId

        ' Custom colours are applied only for non-default themes; the default theme keeps the
        ' designer colours.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

#Region "Technical Stuffs"
    Public Sub LoadCustomTheme()
        'Set base color
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        GroupControl_CurrentValues.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        btnEditAndSaveLink.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
    End Sub

    Public Sub form_Load() Handles MyBase.Load
        Try
            ' The wait dialog opened here is closed in Finally, so it also closes on the early
            ' Return and on the exception path.
            FuncLib.ShowWaitDialog("Loading Razer Direct Payment Link Record", False, "")

            Dim dplRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            Dim dpl As AcCSMRazerDirectPaymentLink = dplRepo.GetDPLRecordByInvoiceNo(_RazerInvoiceId)

            ' Nothing means no stored record for this invoice; Return skips filling the controls,
            ' and Finally still runs.
            If dpl Is Nothing Then
                FuncLib.ShowWaitDialog("No payment record found. Unable to edit.", True, "")
                Me.Close()
                Return
            Else
                ' The label shows the current expiry on a 12-hour clock with AM/PM. The editor is
                ' seeded with the same value, so saving without changes resends the current
                ' expiry.
                lbl_ExpireDateValue.Text = dpl.PaymentLinkExpiredDateTime.ToString("dd MMM yyyy - hh:mm:ss tt")
                DateEdit_ExpiryDate.DateTime = dpl.PaymentLinkExpiredDateTime
            End If
        Catch ex As Exception
            Dim Message = "Unable to fetch RazerPay Payment Direct link"
            Dim DetailMessage = Message & vbNewLine & vbNewLine & ex.ToString()

            ' Any load failure is reported and the form is closed rather than left showing empty
            ' values.
            FuncLib.CatchError(98000, Message, DetailMessage)
            Me.Close()
        Finally
            FuncLib.CloseWaitDialog(Me)
        End Try
    End Sub

    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnEditAndSaveLink_Click(sender As Object, e As EventArgs) Handles btnEditAndSaveLink.Click
        Dim controller As New frmRazerEditPaymentLinkPopup_EditPaymentLink_Controller(Me)
        ' Read once so the exact value sent to Razer is the one later written to the database.
        Dim newExpiryDate = DateEdit_ExpiryDate.DateTime
        Dim editPaymentRes As EditPaymentLinkRequest_ResponseData = Nothing

        Try
            editPaymentRes = controller.EditPaymentLink(_RazerInvoiceId, newExpiryDate)
        Catch ex As Net.WebException
            RazerDirectPayment_ExceptionHandling.DirectPaymentLinkWebExceptionHandle(ex)
            Return
        End Try

        If editPaymentRes Is Nothing Then
            ' An empty response is treated as a failure, and nothing is saved locally.
            FuncLib.CatchError(98000, "Failed to edit payment link.", String.Format("Razer response is empty. JsonResult: {0}", JsonConvert.SerializeObject(editPaymentRes)))
            Return
        End If
        Dim error_code = editPaymentRes?.results?.error_code
        Dim error_desc = editPaymentRes?.results?.error_desc
        ' A non-blank error code takes precedence over any response text, so the save is rejected
        ' even if the response also says success.
        If Not String.IsNullOrWhiteSpace(editPaymentRes?.results?.error_code) Then
            Dim errorDetailMsg As String = String.Format("ErrorCode: {0} {1}Description:{2} {3}{4}JsonResult: {5}", error_code, vbCrLf, error_desc, vbCrLf, vbCrLf, JsonConvert.SerializeObject(editPaymentRes))
            FuncLib.CatchError(98000, "Failed to edit payment link.", errorDetailMsg)
        Else
            Dim EditPaymentLinkRes = editPaymentRes?.results?.response
            ' The check is case-insensitive and looks for a substring, so "Success" passes; a null
            ' or any other text leaves the form open and the record unchanged.
            If EditPaymentLinkRes IsNot Nothing AndAlso EditPaymentLinkRes.ToUpper().Contains("SUCCESS") Then
                IsPaymentLinkEdited = True

                Dim repo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
                ' The local expiry is written only after Razer confirms, which keeps the stored
                ' record in step with the remote link.
                repo.UpdatePaymentLinkInfoByInvoiceNo(_RazerInvoiceId, newExpiryDate)

                Me.Close()
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the editor toggles its dropdown calendar open or closed.
    ''' </summary>
    Private Sub DateEdit_ExpiryDate_Click(sender As Object, e As EventArgs) Handles DateEdit_ExpiryDate.Click
        If DateEdit_ExpiryDate.IsPopupOpen Then
            DateEdit_ExpiryDate.ClosePopup()
        Else
            DateEdit_ExpiryDate.ShowPopup()
        End If
    End Sub

#End Region

#Region "Controller"

    Private Class frmRazerEditPaymentLinkPopup_EditPaymentLink_Controller
        Private _frm As frmRazerEditPaymentLinkPopup
        Public Sub New(frm As frmRazerEditPaymentLinkPopup)
            _frm = frm
        End Sub


        ''' <summary>
        ''' Rereads the record on each call because the request needs its MsgID; if the row no
        ''' longer exists, it throws before any service call is made.
        ''' </summary>
        Public Function EditPaymentLink(invoiceid As String, expiryDate As Date) As EditPaymentLinkRequest_ResponseData
            Dim dplRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            Dim dpl As AcCSMRazerDirectPaymentLink = dplRepo.GetDPLRecordByInvoiceNo(invoiceid)

            If dpl Is Nothing Then
                Throw New System.Data.DataException(String.Format("Unable to Edit. No Payment Link of invoiceNo:{0} in database.", invoiceid))
            End If

            Dim razerSvc As New RazerDirectPaymentService(frmLogin.ConnectionString)
            Dim svcReqObj As EditPaymentLinkRequest_RequestData
            svcReqObj = GenerateRequestParam(invoiceid, dpl.MsgID, expiryDate)

            Return razerSvc.EditPaymentLink(svcReqObj)
        End Function

        ''' <summary>
        ''' Combines the invoice id, the stored MsgID and the new expiry into one request object;
        ''' the expiry goes through SetExpireDate instead of a direct field assignment.
        ''' </summary>
        Private Function GenerateRequestParam(invoiceId As String, msgID As String, expiryDate As Date) As EditPaymentLinkRequest_RequestData
            Dim requestParam As New EditPaymentLinkRequest_RequestData()
            requestParam.invoice_id = invoiceId
            requestParam.MsgID = msgID
            requestParam.SetExpireDate(expiryDate)

            Return requestParam
        End Function

    End Class

#End Region
End Class
