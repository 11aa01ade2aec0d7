Imports System.Drawing.Printing

''' <summary>
''' Prints plain text (TextToPrint) in PrinterFont on the printer named in PrinterSettings, page by page
''' (used by SmartCCTVPrint for the CCTV text printer).
''' </summary>
Public Class PCPrint
    Inherits PrintDocument

    Public Property PrinterFont As Font
    Public Property TextToPrint As String

    Private _remaining As String

    Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
        MyBase.OnBeginPrint(e)
        _remaining = If(TextToPrint, "")
    End Sub

    Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim font As Font = If(PrinterFont, New Font("Courier New", 10))
        Dim chars As Integer, lines As Integer
        e.Graphics.MeasureString(_remaining, font, e.MarginBounds.Size, StringFormat.GenericTypographic, chars, lines)
        e.Graphics.DrawString(_remaining.Substring(0, chars), font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        _remaining = _remaining.Substring(chars)
        e.HasMorePages = _remaining.Length > 0
    End Sub
End Class
