' Reads the SMTP settings for e-receipts from the AcPOSEReceiptEmailSetting table into a
' MailBeeEmailSetting, using only the first row. The stored password is decrypted with triple DES
' through SmartAccSecurity before it reaches the setting object; a decryption failure surfaces as
' an exception that wraps the original error.
Imports System.Data.SqlClient

Public Class MailBeeEmailSettingDBRepo

    Public Function GetMailBeeSetting(ByVal connectionString As String) As MailBeeEmailSetting
        Dim conn = New SqlConnection(connectionString)
        Dim strSql = "SELECT * FROM AcPOSEReceiptEmailSetting"

        Dim MyDa As New SqlDataAdapter(strSql, conn)
        Dim dt As New DataTable("MailBeeEmailSettingTable")
        MyDa.Fill(dt)
        Dim result As MailBeeEmailSetting = Nothing
        If dt.Rows.Count > 0 Then
            Dim row = dt.Rows(0)
            result = New MailBeeEmailSetting()
            With result
                Dim ecryptedPassword = row("LoginPassword").ToString
                ' A blank stored password makes the whole result Nothing, the same as an empty
                ' table, even when authentication is disabled.
                If String.IsNullOrWhiteSpace(ecryptedPassword) Then Return Nothing

                .AcPOSEReceiptEmailSettingID = row("AcPOSEReceiptEmailSettingID").ToString
                .AcPOSEReceiptEmailSettingDesc = row("AcPOSEReceiptEmailSettingDesc").ToString
                .AcCompanyID = row("AcCompanyID").ToString
                .CompanyEmailAddress = row("CompanyEmailAddress").ToString
                .CompanyEmailName = row("CompanyEmailName").ToString
                .OutgoingMailServerSMTP = row("OutgoingMailServerSMTP").ToString
                ' CInt is applied to the raw column value, so the port and timeout columns need
                ' numbers; a null in either throws instead of defaulting.
                .OutgoingMailServerPort = CInt(row("OutgoingMailServerPort"))
                .MailServerTimeout = CInt(row("MailServerTimeout"))
                .LoginUserName = row("LoginUserName").ToString
                .LoginPassword_Decrypted = DecryptPassword(row("LoginPassword"))
                .IsEnableAuthentication = HandleBooleanData(row("IsEnableAuthentication"))
                .IsRememberPassword = HandleBooleanData(row("IsRememberPassword"))
                .IsEnableSSL = HandleBooleanData(row("IsEnableSSL"))
                .IsActive = HandleBooleanData(row("IsActive"))
            End With
            

        End If

        Return result
    End Function

    Private Function DecryptPassword(ByVal encryptedPassword As String)
        Dim result As String = ""

        Try
            ' Key and IV come from SmartAccSecureKey; any failure, including bad ciphertext, is
            ' rethrown with the original exception as InnerException.
            Dim security = New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(SmartAccLibrary.SmartAccSecureKey.SmartTripleDesKey, SmartAccLibrary.SmartAccSecureKey.SmartTripleDesIV)
            result = security.Decrypt(encryptedPassword)

        Catch ex As Exception
            Dim errorMsg = "MailBeeEmailSettingDBRepo.DecryptPassword failed to descrypt encrypted Password, please check whether the password has encrypted correctly. And resync from Galsaro."
            Throw New Exception(errorMsg, ex)
        End Try

        Return result
    End Function

    ''' <summary>
    ''' Same rule as the message repository: only an exact "Y" is True.
    ''' </summary>
    Private Function HandleBooleanData(ByVal YN_Char_String As String)
        Return If(YN_Char_String = "Y", True, False)
    End Function
End Class
