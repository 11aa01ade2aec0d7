' Loads the e-receipt email template from the AcPOSEReceiptEmailMessage table into an
' AcPOSEReceiptEmailMessage, using only the first row returned and giving Nothing when the table
' is empty.
Imports System.Data.SqlClient

Public Class AcPOSEReceiptEmailMessageRepo

    Public Function GetMailMessage(ByVal connectionString As String) As AcPOSEReceiptEmailMessage
        Dim conn = New SqlConnection(connectionString)
        Dim strSql = "SELECT * FROM AcPOSEReceiptEmailMessage"
        Dim MyDa As New SqlDataAdapter(strSql, conn)
        Dim dt As New DataTable("AcPOSEReceiptEmailMessage")
        ' Fill opens and closes the connection itself, so no explicit Open or Close is needed
        ' here.
        MyDa.Fill(dt)
        Dim result As AcPOSEReceiptEmailMessage = Nothing
        If dt.Rows.Count > 0 Then
            Dim row = dt.Rows(0)
            result = New AcPOSEReceiptEmailMessage()
            With result
                ' ToString turns database nulls into empty strings, so once a row exists these
                ' text fields hold strings rather than Nothing.
                .AcPOSEReceiptEmailMessageID = row("AcPOSEReceiptEmailMessageID").ToString
                .AcPOSEReceiptEmailMessageDesc = row("AcPOSEReceiptEmailMessageDesc").ToString
                .AcCompanyID = row("AcCompanyID").ToString
                .EmailSubject = row("EmailSubject").ToString
                .EmailMessageBodyMode = row("EmailMessageBodyMode").ToString
                .EmailMessageBodyPlainText = row("EmailMessageBodyPlainText").ToString
                .EmailMessageBodyHTML = row("EmailMessageBodyHTML").ToString
                .Email_CC = row("Email_CC").ToString
                .Email_BCC = row("Email_BCC").ToString
                .IsActive = HandleBooleanData(row("IsActive"))
            End With
        End If

        Return result
    End Function

    ''' <summary>
    ''' Only the exact string "Y" gives True; "y", "N", blank and anything else give False.
    ''' </summary>
    Private Function HandleBooleanData(ByVal YN_Char_String As String)
        Return If(YN_Char_String = "Y", True, False)
    End Function

End Class
