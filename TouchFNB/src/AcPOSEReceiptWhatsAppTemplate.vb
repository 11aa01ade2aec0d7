' Reads a WhatsApp e-receipt message template from the AcPOSEReceiptWhatsAppTemplate table, or
' builds a fixed one in code, into a plain AcPOSEReceiptWhatsAppTemplate object. Both repository
' methods fill the same six properties, and both set IsActive by passing a Y/N flag through
' HandleBooleanData.
Imports System.Data.SqlClient

Public Class AcPOSEReceiptWhatsAppTemplate
	Public Property AcPOSEReceiptWhatsAppTemplateID As String
	Public Property AcPOSEReceiptWhatsAppTemplateDesc As String
	Public Property AcCompanyID As String
	Public Property WhatsAppMessageBodyText As String
	Public Property WhatsApp_CC As String
	Public Property IsActive As Boolean
End Class

#Region "Repo Class - Handle DB Interactions"

Public Class AcPOSEReceiptWhatsAppMessageRepo
    ''' <summary>
    ''' Loads the whole table but maps only its first row, with no ordering or company filter, so
    ''' the database decides which row comes first; an empty table returns Nothing, which callers
    ''' must handle.
    ''' </summary>
    Public Function GetWhatsAppMessage(connectionString As String) As AcPOSEReceiptWhatsAppTemplate
        Dim connection As New SqlConnection(connectionString)
        Dim query As String = "SELECT * FROM AcPOSEReceiptWhatsAppTemplate"
        Dim adapter As New SqlDataAdapter(query, connection)
        Dim dataTable As New DataTable("AcPOSEReceiptWhatsAppTemplate")

        ' Fill opens the connection itself when it is closed and closes it again afterwards, so no
        ' explicit Open is needed here.
        adapter.Fill(dataTable)

        Dim messageTemplate As AcPOSEReceiptWhatsAppTemplate = Nothing

        If dataTable.Rows.Count > 0 Then
            Dim row As DataRow = dataTable.Rows(0)

            messageTemplate = New AcPOSEReceiptWhatsAppTemplate With {
                    .AcPOSEReceiptWhatsAppTemplateID = row("AcPOSEReceiptWhatsAppTemplateID").ToString(),
                    .AcPOSEReceiptWhatsAppTemplateDesc = row("AcPOSEReceiptWhatsAppTemplateDesc").ToString(),
                    .AcCompanyID = row("AcCompanyID").ToString(),
                    .WhatsAppMessageBodyText = row("WhatsAppMessageBodyText").ToString(),
                    .WhatsApp_CC = row("WhatsApp_CC").ToString(),
                    .IsActive = HandleBooleanData(row("IsActive"))
                }
        End If

        Return messageTemplate
    End Function

    ''' <summary>
    ''' Builds the same template on every call without touching the database; AcCompanyID and
    ''' WhatsApp_CC are empty strings and IsActive comes out True.
    ''' </summary>
    Public Function GetHardcodedWhatsAppMessage() As AcPOSEReceiptWhatsAppTemplate
        Dim messageTemplate As AcPOSEReceiptWhatsAppTemplate = Nothing

        ' Hardcode the custom template values here
        messageTemplate = New AcPOSEReceiptWhatsAppTemplate With {
        .AcPOSEReceiptWhatsAppTemplateID = "CustomTemplateID",
        .AcPOSEReceiptWhatsAppTemplateDesc = "Hardcoded Custom Template ",
        .AcCompanyID = "",
        .WhatsAppMessageBodyText = "Dear valued customer,

Thank you for your recent purchase with us! We're delighted to provide you with your electronic receipt.
We appreciate your business And look forward to serving you again!

Warm regards,
EldeNix Solutions Sdn Bhd",
        .WhatsApp_CC = "",
        .IsActive = HandleBooleanData("Y")
    }

        Return messageTemplate
    End Function
    ''' <summary>
    ''' Only the exact, case-sensitive string "Y" gives True; "y", "N", an empty string or any other
    ''' value gives False.
    ''' </summary>
    Private Function HandleBooleanData(YN_Char_String As String)
        Dim returnBoolean As Boolean

        If YN_Char_String = "Y" Then
            returnBoolean = 1
        Else
            returnBoolean = 0
        End If
        Return returnBoolean
    End Function
End Class

#End Region
