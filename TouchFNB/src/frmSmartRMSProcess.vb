''' <summary>
''' Shows an error dialog for a service response. The constructor colours three panels from the
''' theme unless the system theme is "Default". ProcessJsonResult with ProcessType 0 parses the
''' result as JSON and reports only when respCode is not "00". Types 1 and 2 report only when a
''' non-empty ResponseCode is passed, and they look up the code through SmartRMS or TouchNGoLib
''' respectively, appending the raw response. After the branch, the raw result is logged under error
''' number 70020, and DoEvents repaints the form. OK or Escape disposes the form, and the link
''' copies any message text to the clipboard.
''' </summary>
Public Class frmSmartRMSProcess
    Sub New()
        InitializeComponent()
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub
    Sub LoadCustomTheme()
        Me.PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub
    Sub ProcessJsonResult(StrResult As String, Optional ProcessType As Integer = 0, Optional ResponseCode As String = "")
        Dim sResult As String
        If ProcessType = 0 Then
            Dim Json = Newtonsoft.Json.JsonConvert.DeserializeObject(StrResult)
            sResult = Json("respCode")
            If sResult <> "00" Then
                lblfunction.Text = "Error"
                rtbMessage.Text = SmartRMS.GetErrorCodeInfo(If(sResult, ""))
            End If

        ElseIf ProcessType = 1 Then
            If ResponseCode <> "" Then
                lblfunction.Text = "Error"
                rtbMessage.Text = SmartRMS.GetErrorCodeInfo(ResponseCode) + vbCrLf + "Response Info : " + vbCrLf + StrResult
            End If
        ElseIf ProcessType = 2 Then
            If ResponseCode <> "" Then
                lblfunction.Text = "Error"
                rtbMessage.Text = TouchNGoLib.GetErrorCodeInfo(ResponseCode) + vbCrLf + "Response Info : " + vbCrLf + StrResult
            End If
        End If
        FuncLib.InsertError(70020, "RMS Error", StrResult)
        Application.DoEvents()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Dispose()
    End Sub

    Private Sub frmInCardProcess_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        If rtbMessage.Text <> "" Then
            Clipboard.SetText(rtbMessage.Text)
        End If
    End Sub
End Class
