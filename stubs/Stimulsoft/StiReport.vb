' Stand-in for the Stimulsoft report engine (StiReport and the few types TouchFNB names). A report renderer is not
' rebuilt here: the stand-in loads the report file it is given, takes the data registered with RegData, and renders a
' plain document of that data (report name, then each table's rows, field by field). Print sends it to the printer,
' Show and Design show it in a plain preview window, ExportDocument writes it as PDF or text. When OutputFolder is
' set (by a run through the STANDIN_REPORT_OUTPUT environment variable, or by a test) printed and shown documents
' are also written there as text files. It is not the vendor's library.
Imports System.Drawing.Printing
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Report.Export

Namespace Stimulsoft.Base
    Public Class StiLicense
        Public Shared Property Key As String
    End Class
End Namespace

Namespace Stimulsoft.Report.Engine
    Public Enum StiEngineVersion
        EngineV1
        EngineV2
    End Enum
End Namespace

Namespace Stimulsoft.Report.Export
    Public Class StiPdfExportSettings
    End Class
End Namespace

Namespace Stimulsoft.Report.Components
    Public Class StiPage
        Public Property NumberOfCopies As Integer = 1
    End Class
End Namespace

Namespace Stimulsoft.Report.Dictionary
    ''' <summary>One registered data source: a name and its DataTable.</summary>
    Public Class StiData
        Public Property Name As String
        Public Property Data As Object

        Public Sub New(name As String, data As Object)
            Me.Name = name
            Me.Data = data
        End Sub
    End Class

    Public Class StiDataCollection
        Inherits System.Collections.ObjectModel.Collection(Of StiData)
    End Class

    Public Class StiDictionary
        Public ReadOnly Property DataStore As New StiDataCollection
    End Class
End Namespace

Namespace Stimulsoft.Report

    Public Enum StiReportUnitType
        Centimeters
        HundredthsOfInch
        Inches
        Millimeters
    End Enum

    Public Enum StiReportLanguageType
        CSharp
        VB
    End Enum

    Public Enum StiExportFormat
        Pdf
        Text
    End Enum

    Public Class StiPrinterSettings
        Public Property PrinterName As String = ""
    End Class

    Public Class StiReport
        Inherits Component

        ''' <summary>Where printed and shown documents are also written as text files; Nothing leaves them to the printer and screen.</summary>
        Public Shared Property OutputFolder As String = Environment.GetEnvironmentVariable("STANDIN_REPORT_OUTPUT")

        Private mRendered As List(Of String)

        Public Property ReportFile As String
        Public Property ReportSource As String
        Public Property ReportName As String = "Report"
        Public Property ReportAlias As String = "Report"
        Public Property ReportGuid As String
        Public Property ReportImage As Image
        Public Property Key As String
        Public Property ReportUnit As StiReportUnitType
        Public Property ScriptLanguage As StiReportLanguageType
        Public Property EngineVersion As StiEngineVersion
        Public Property ReferencedAssemblies As String()
        Public Property CookieContainer As Object
        Public Property SaveReportInResources As Boolean
        Public Property UseProgressInThread As Boolean
        Public ReadOnly Property PrinterSettings As New StiPrinterSettings
        Public ReadOnly Property Dictionary As New StiDictionary
        Public ReadOnly Property Pages As New List(Of StiPage) From {New StiPage}

        ''' <summary>Loads a report file; the file's text is the report's definition.</summary>
        Public Sub Load(path As String)
            If Not File.Exists(path) Then Throw New FileNotFoundException("Report file not found: " & path, path)
            ReportSource = File.ReadAllText(path)
            ReportFile = path
            ReportName = IO.Path.GetFileNameWithoutExtension(path)
            mRendered = Nothing
        End Sub

        ''' <summary>Loads a report that Compile wrote.</summary>
        Public Shared Function GetReportFromAssembly(path As String) As StiReport
            Dim report As New StiReport
            report.Load(path)
            Return report
        End Function

        ''' <summary>Writes the report's definition to the given file, from which GetReportFromAssembly loads it.</summary>
        Public Sub Compile(path As String)
            File.WriteAllText(path, If(ReportSource, ""))
        End Sub

        Public Function SaveToString() As String
            Return If(ReportSource, "")
        End Function

        Public Sub RegData(data As DataSet)
            For Each table As DataTable In data.Tables
                RegData(table.TableName, table)
            Next
        End Sub

        Public Sub RegData(data As DataTable)
            RegData(data.TableName, data)
        End Sub

        Public Sub RegData(name As String, data As Object)
            For i As Integer = Dictionary.DataStore.Count - 1 To 0 Step -1
                If String.Equals(Dictionary.DataStore(i).Name, name, StringComparison.OrdinalIgnoreCase) Then Dictionary.DataStore.RemoveAt(i)
            Next
            Dictionary.DataStore.Add(New StiData(name, data))
            mRendered = Nothing
        End Sub

        ''' <summary>Renders the plain document: the report name, then each registered table with its rows field by field.</summary>
        Public Sub Render(Optional showProgress As Boolean = True)
            Dim lines As New List(Of String) From {ReportName, New String("="c, Math.Max(ReportName.Length, 1))}
            For Each item As StiData In Dictionary.DataStore
                Dim table = TryCast(item.Data, DataTable)
                If table Is Nothing Then Continue For
                lines.Add("")
                lines.Add("[" & item.Name & "]")
                For Each row As DataRow In table.Rows
                    For Each column As DataColumn In table.Columns
                        lines.Add(column.ColumnName & ": " & Convert.ToString(row(column)))
                    Next
                    lines.Add("")
                Next
            Next
            mRendered = lines
        End Sub

        ''' <summary>The rendered document as lines of text; renders first when needed.</summary>
        Public ReadOnly Property RenderedLines As List(Of String)
            Get
                If mRendered Is Nothing Then Render(False)
                Return mRendered
            End Get
        End Property

        Public Sub Show()
            WriteOutput()
            Dim preview As New Form With {.Text = ReportName, .Width = 640, .Height = 720}
            preview.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill,
                                                  .Font = New Font(FontFamily.GenericMonospace, 9), .Text = String.Join(Environment.NewLine, RenderedLines)})
            preview.Show()
        End Sub

        ''' <summary>The report designer is not rebuilt: the document is shown as by Show.</summary>
        Public Sub Design()
            Show()
        End Sub

        Public Sub Print(Optional showPrintDialog As Boolean = True, Optional copies As Integer = 1)
            If WriteOutput() Then Return
            Dim lines = RenderedLines
            Using document As New PrintDocument
                If PrinterSettings.PrinterName <> "" Then document.PrinterSettings.PrinterName = PrinterSettings.PrinterName
                document.PrinterSettings.Copies = CShort(Math.Max(1, copies * Pages(0).NumberOfCopies))
                document.DocumentName = ReportName
                If showPrintDialog Then
                    Using dialog As New PrintDialog With {.Document = document}
                        If dialog.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                Dim index As Integer = 0
                Using font As New Font(FontFamily.GenericMonospace, 8)
                    AddHandler document.PrintPage,
                        Sub(sender As Object, e As PrintPageEventArgs)
                            Dim y As Single = e.MarginBounds.Top
                            While index < lines.Count AndAlso y + font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                                e.Graphics.DrawString(lines(index), font, Brushes.Black, e.MarginBounds.Left, y)
                                y += font.GetHeight(e.Graphics)
                                index += 1
                            End While
                            e.HasMorePages = index < lines.Count
                        End Sub
                    document.Print()
                End Using
            End Using
        End Sub

        ''' <summary>A dot-matrix printer takes the same plain document.</summary>
        Public Sub PrintToDotMatrixPrinter()
            Print(False, 1)
        End Sub

        Public Sub ExportDocument(format As StiExportFormat, stream As Stream, Optional settings As Object = Nothing)
            Dim bytes As Byte()
            If format = StiExportFormat.Pdf Then
                bytes = PlainPdf.Write(RenderedLines)
            Else
                bytes = Text.Encoding.UTF8.GetBytes(String.Join(Environment.NewLine, RenderedLines))
            End If
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        ''' <summary>Writes the document to OutputFolder when one is set; True when it did.</summary>
        Private Function WriteOutput() As Boolean
            If String.IsNullOrEmpty(OutputFolder) Then Return False
            Directory.CreateDirectory(OutputFolder)
            Dim name = ReportName & "-" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & ".txt"
            File.WriteAllLines(IO.Path.Combine(OutputFolder, name), RenderedLines)
            Return True
        End Function
    End Class

    ''' <summary>Writes lines of text as a plain PDF document: A4 pages of Courier text.</summary>
    Friend Module PlainPdf
        Private Const LinesPerPage As Integer = 64

        Public Function Write(lines As List(Of String)) As Byte()
            Dim pages As New List(Of List(Of String))
            For i As Integer = 0 To Math.Max(lines.Count - 1, 0) Step LinesPerPage
                pages.Add(lines.Skip(i).Take(LinesPerPage).ToList())
            Next
            Dim objects As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pages.Count).Select(Function(p) (4 + p * 2) & " 0 R")) & "] /Count " & pages.Count & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>"}
            For Each page In pages
                Dim text As New Text.StringBuilder("BT /F1 9 Tf 11 TL 40 800 Td")
                For Each line In page
                    text.Append(" (").Append(Escape(line)).Append(") '")
                Next
                text.Append(" ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (objects.Count + 2) & " 0 R >>")
                objects.Add("<< /Length " & text.Length & " >>" & vbLf & "stream" & vbLf & text.ToString() & vbLf & "endstream")
            Next
            Dim pdf As New Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append(i + 1).Append(" 0 obj" & vbLf).Append(objects(i)).Append(vbLf & "endobj" & vbLf)
            Next
            Dim xref = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset In offsets
                pdf.Append(offset.ToString("0000000000")).Append(" 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return Text.Encoding.ASCII.GetBytes(pdf.ToString())
        End Function

        ''' <summary>PDF string escapes; characters outside ASCII become '?'.</summary>
        Private Function Escape(line As String) As String
            Dim sb As New Text.StringBuilder
            For Each c As Char In line
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    sb.Append("\"c).Append(c)
                ElseIf AscW(c) < 32 OrElse AscW(c) > 126 Then
                    sb.Append(If(c = vbTab, " ", "?"))
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function
    End Module

End Namespace
