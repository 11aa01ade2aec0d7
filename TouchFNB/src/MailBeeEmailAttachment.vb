' Renders the cash-sales e-receipt report for one document and exports it as PDF bytes for
' emailing. GenerateReceiptRender fills a DataSet from a stored procedure plus the company
' profile, binds it to a report template and renders it. ExportReportForMailBee turns the rendered
' report into a PDF and also stores the bytes and the ".pdf" extension in the attachment held by
' the shared MailBeeEmailContainer, where ClearAttachment can reset them.
Imports System.Drawing.Printing
Imports System.IO
Imports Stimulsoft.Report

Public Class MailBeeEmailAttachment

    Public Property AttachmentByte() As Byte()
    Public Property AttachmentFileExtension() As String

    ''' <summary>
    ''' Resets both values so this attachment no longer carries bytes or an extension from a
    ''' previous receipt.
    ''' </summary>
    Public Sub ClearAttachment()
        Me.AttachmentByte = Nothing
        Me.AttachmentFileExtension = Nothing
    End Sub

    Public Function GetEReceiptPOSReport(ByVal documentNo As String) As Byte()
        Dim Report = GenerateReceiptRender("Exec pfRpPosCashSales" & FuncLib.stQuotedStr(documentNo), "CashSales", "CashSalesEReceipt.mrt", 2, "")
        Return ExportReportForMailBee(Report)
    End Function

    Public Function ExportReportForMailBee(Report As StiReport) As Byte()
        Dim pdfSetting As New Stimulsoft.Report.Export.StiPdfExportSettings
        Dim stream = New MemoryStream
        Report.ExportDocument(StiExportFormat.Pdf, stream, pdfSetting)
        Dim bytes = stream.ToArray
        ' Writes into the container's single attachment object, not necessarily into Me, so the
        ' PDF is visible to any code that later reads it through MailBeeEmailContainer.
        Dim container = MailBeeEmailContainer.GetInstance()
        container.GetMailBeeEmailAttachmentInstance.AttachmentByte = bytes
        container.GetMailBeeEmailAttachmentInstance.AttachmentFileExtension = ".pdf"
        Return bytes
    End Function

    ''' <summary>
    ''' Errors are reported through CatchError and then rethrown, so callers never get back a report
    ''' that was not rendered.
    ''' </summary>
    Private Function GenerateReceiptRender(ByVal SqlStr As String, ByVal sDataTableName As String, _
                                           ByVal sReportName As String, PrintType As Integer, ByVal CreditCardPayment As String) As StiReport
        Dim MyDs As New DataSet()
        Dim MyDa As New SqlClient.SqlDataAdapter(SqlStr, frmLogin.ConnectionString)
        Dim GenerateReceiptNoPrint As StiReport = Nothing
        Dim PrintDoc As New PrintDocument

        Try
            GenerateReceiptNoPrint = New StiReport
            MyDs.Clear()
            MyDa.Fill(MyDs, sDataTableName)
            MyDa.Dispose()

            ' The template is read from the Report folder under the startup path and sees the
            ' procedure's rows as table sDataTableName and the first company profile row as
            ' SysCompanyProfile.
            GenerateReceiptNoPrint.Load(Application.StartupPath & "\Report\" & sReportName)
            Dim _sySDa = New SqlClient.SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            _sySDa.Fill(MyDs, "SysCompanyProfile")
            _sySDa.Dispose()
            GenerateReceiptNoPrint.RegData(MyDs)
            GenerateReceiptNoPrint.Render(False)

        Catch ex As Exception
            FuncLib.CatchError(50072, "Error Generating Report for email Attachment.", ex.Message)
            Throw
        End Try

        Return GenerateReceiptNoPrint
    End Function
End Class
