' Formats sales-transaction text (a bill header, item rows, change marks and a closing totals
' block) and sends it either to a named printer or to a monitor file, so a CCTV system can overlay
' till activity. Callers use the single shared object from Instance, set its integration
' properties, then call the Print methods in transaction order: PrintHeaderInfo (begin mark), the
' row methods, then PrintHeaderInfoWithCompleteSales (end mark). Every Print method builds a
' StringBuilder block and returns early while CCTVEnableIntegration is False. Printer output from
' all of them except PrintHeaderInfo goes through a CCTVPrinting copy queued on the thread pool.
' File output is always written synchronously and replaces the file's contents.
Imports System.Drawing.Printing
Imports System.Text
Imports System.IO

Public Class SmartCCTVPrint

    ''' <summary>
    ''' Lazily created by Instance and then shared, so settings assigned once apply to every later
    ''' Print call.
    ''' </summary>
    Shared FInstance As SmartCCTVPrint

    ''' <summary>
    ''' The field holding this starts at 0, which matches neither member, so nothing is printed or
    ''' written until CCTVIntegrationMethod is set.
    ''' </summary>
    Public Enum SystemCCTVIntegrationMethod
        File = 1
        Printer = 2
    End Enum

    ''' <summary>
    ''' Defaults to False, so every Print method exits immediately until integration is switched on.
    ''' </summary>
    Private FCCTVEnableIntegration As Boolean

    Public Property CCTVEnableIntegration() As Boolean
        Get
            Return FCCTVEnableIntegration
        End Get
        Set(value As Boolean)
            FCCTVEnableIntegration = value
        End Set
    End Property

    ''' <summary>
    ''' Opened with append set to False on each write, so the file only ever holds the most recent
    ''' block.
    ''' </summary>
    Private FCCTVMonitorFileName As String

    Public Property CCTVMonitorFileName() As String
        Get
            Return FCCTVMonitorFileName
        End Get
        Set(value As String)
            FCCTVMonitorFileName = value
        End Set
    End Property


    Private FCCTVIntegrationMethod As SystemCCTVIntegrationMethod

    Public Property CCTVIntegrationMethod() As SystemCCTVIntegrationMethod
        Get
            Return FCCTVIntegrationMethod
        End Get
        Set(value As SystemCCTVIntegrationMethod)
            FCCTVIntegrationMethod = value
        End Set
    End Property

    Private FCCTVPrinterName As String

    Public Property CCTVPrinterName() As String
        Get
            Return FCCTVPrinterName
        End Get
        Set(value As String)
            FCCTVPrinterName = value
        End Set
    End Property

    Private FCCTVPrinterFont As Font

    Public Property CCTVPrinterFont() As Font
        Get
            Return FCCTVPrinterFont
        End Get
        Set(value As Font)
            FCCTVPrinterFont = value
        End Set
    End Property

    ''' <summary>
    ''' Column widths are minimum character counts for PadLeft/PadRight; longer values are never cut
    ''' and push later columns to the right.
    ''' </summary>
    Private FCCTVPrintColumn1Width As Integer

    Public Property CCTVPrintColumn1Width() As Integer
        Get
            Return FCCTVPrintColumn1Width
        End Get
        Set(value As Integer)
            FCCTVPrintColumn1Width = value
        End Set
    End Property


    Private FCCTVPrintColumn2Width As Integer

    Public Property CCTVPrintColumn2Width() As Integer
        Get
            Return FCCTVPrintColumn2Width
        End Get
        Set(value As Integer)
            FCCTVPrintColumn2Width = value
        End Set
    End Property

    Private FCCTVPrintColumn3Width As Integer

    Public Property CCTVPrintColumn3Width() As Integer
        Get
            Return FCCTVPrintColumn3Width
        End Get
        Set(value As Integer)
            FCCTVPrintColumn3Width = value
        End Set
    End Property


    Private FCCTVPrintColumn4Width As Integer

    Public Property CCTVPrintColumn4Width() As Integer
        Get
            Return FCCTVPrintColumn4Width
        End Get
        Set(value As Integer)
            FCCTVPrintColumn4Width = value
        End Set
    End Property


    Private FCCTVPrintColumn5Width As Integer

    Public Property CCTVPrintColumn5Width() As Integer
        Get
            Return FCCTVPrintColumn5Width
        End Get
        Set(value As Integer)
            FCCTVPrintColumn5Width = value
        End Set
    End Property

    ''' <summary>
    ''' Marker lines written before the first header and after the totals block, letting the
    ''' receiver split the stream into transactions.
    ''' </summary>
    Private FCCTVTransactionBeginMark As String

    Public Property CCTVTransactionBeginMark() As String
        Get
            Return FCCTVTransactionBeginMark
        End Get
        Set(value As String)
            FCCTVTransactionBeginMark = value
        End Set
    End Property


    Private FCCTVTransactionEndMark As String

    Public Property CCTVTransactionEndMark() As String
        Get
            Return FCCTVTransactionEndMark
        End Get
        Set(value As String)
            FCCTVTransactionEndMark = value
        End Set
    End Property


    ''' <summary>
    ''' Appended straight after the discount column of a single removed row.
    ''' </summary>
    Private FCCTVTransactionDeleteRowMark As String

    Public Property CCTVTransactionDeleteRowMark() As String
        Get
            Return FCCTVTransactionDeleteRowMark
        End Get
        Set(value As String)
            FCCTVTransactionDeleteRowMark = value
        End Set
    End Property

    ''' <summary>
    ''' Appended to every remaining row when PrintRowWithDeleteAllMark reports a whole-bill clear.
    ''' </summary>
    Private FCCTVTransactionDeleteAllRowMark As String

    Public Property CCTVTransactionDeleteAllRowMark() As String
        Get
            Return FCCTVTransactionDeleteAllRowMark
        End Get
        Set(value As String)
            FCCTVTransactionDeleteAllRowMark = value
        End Set
    End Property

    Private FCCTVTransactionModifyRowMark As String

    Public Property CCTVTransactionModifyRowMark() As String
        Get
            Return FCCTVTransactionModifyRowMark
        End Get
        Set(value As String)
            FCCTVTransactionModifyRowMark = value
        End Set
    End Property

    Public Sub New()
        InitSetting()
    End Sub

    ''' <summary>
    ''' Defaults give a 45-character line (5+20+6+8+6) in an 8-point monospaced font so columns line
    ''' up on a receipt-width printer.
    ''' </summary>
    Private Sub InitSetting()
        CCTVPrinterFont = New Font("Courier New", 8)
        CCTVPrintColumn1Width = 5
        CCTVPrintColumn2Width = 20
        CCTVPrintColumn3Width = 6
        CCTVPrintColumn4Width = 8
        CCTVPrintColumn5Width = 6
        CCTVTransactionBeginMark = "**BOT**"
        CCTVTransactionEndMark = "**EOT**"
        CCTVTransactionDeleteRowMark = "**D**"
        CCTVTransactionDeleteAllRowMark = "**DA**"
        CCTVTransactionModifyRowMark = "**M**"
    End Sub

    ''' <summary>
    ''' Creates the shared object on first call; later calls return the same object with whatever
    ''' settings were assigned to it.
    ''' </summary>
    Shared Function Instance() As SmartCCTVPrint
        If FInstance Is Nothing Then
            FInstance = New SmartCCTVPrint()
        End If
        Return FInstance
    End Function

    ''' <summary>
    ''' Starts a transaction: the begin mark, the document fields, then the column header row.
    ''' </summary>
    Public Sub PrintHeaderInfo(oRow As DataRow)

        If Not CCTVEnableIntegration Then
            Exit Sub
        End If

        Dim gsbText As New StringBuilder()

        With gsbText
            .AppendLine()
            .AppendLine(CCTVTransactionBeginMark)
            .AppendLine($"{"Document No    :"}{oRow("DocumentNo").ToString()}")
            ' Convert.ToDateTime throws on DBNull, so DocumentDate and DocumentTime must hold
            ' values; the ToString() fields print an empty string for DBNull instead.
            .AppendLine($"{"Document Date  :"}{Convert.ToDateTime(oRow("DocumentDate")).ToString("dd-MM-yyyy")}")
            ' DocumentTime is printed with its date part as well as the time.
            .AppendLine($"{"Document Time  :"}{Convert.ToDateTime(oRow("DocumentTime")).ToString("dd-MM-yyyy HH:mm:ss")}")
            .AppendLine($"{"Customer ID    :"}{oRow("CardID").ToString()}")
            ' "No.  " is already five characters, so with the default width it stays unchanged;
            ' the row reads "No.  Barcode                 Qty   Price  Disc".
            .AppendLine($"{"No.  ".PadLeft(CCTVPrintColumn1Width, " "c)}{"Barcode".PadRight(CCTVPrintColumn2Width)}{"Qty".PadLeft(CCTVPrintColumn3Width)}{"Price".PadLeft(CCTVPrintColumn4Width)}{"Disc".PadLeft(CCTVPrintColumn5Width)}")
            .AppendLine()
        End With

        ' Unlike the other Print methods this runs synchronously, so on the Printer path the begin
        ' block is sent before the call returns, and print errors reach the caller.
        DoPrinting(gsbText.ToString)
    End Sub

    ''' <summary>
    ''' Closes a transaction: the totals and tender fields, then the end mark, sent through the
    ''' thread-pool path.
    ''' </summary>
    Public Sub PrintHeaderInfoWithCompleteSales(oRow As DataRow)

        If Not CCTVEnableIntegration Then
            Exit Sub
        End If

        Dim gsbText As New StringBuilder()

        With gsbText
            .AppendLine()
            .AppendLine($"{"Document No    :"}{oRow("DocumentNo").ToString()}")
            .AppendLine($"{"Document Date  :"}{Convert.ToDateTime(oRow("DocumentDate")).ToString("dd-MM-yyyy")}")
            .AppendLine($"{"Document Time  :"}{Convert.ToDateTime(oRow("DocumentTime")).ToString("dd-MM-yyyy HH:mm:ss")}")
            .AppendLine($"{"Customer ID    :"}{oRow("CardID").ToString()}")
            .AppendLine($"{"Sub Total Amt  :"}{Convert.ToDecimal(oRow("Amount")).ToString("0.00")}")
            .AppendLine($"{"Discount Amt   :"}{Convert.ToDecimal(oRow("Discount")).ToString("0.00")}")
            .AppendLine($"{"Gov Tax Amt    :"}{Convert.ToDecimal(oRow("Tax")).ToString("0.00")}")
            .AppendLine($"{"Service Chg Amt:"}{Convert.ToDecimal(oRow("Tax1")).ToString("0.00")}")
            .AppendLine($"{"Round Cents    :"}{Convert.ToDecimal(oRow("CentBalance")).ToString("0.00")}")
            ' Bill net is NetAmount minus CentBalance, e.g. 10.00 - 0.02 = 9.98, while the line
            ' above prints the CentBalance itself.
            .AppendLine($"{"Bill Net Amt   :"}{Decimal.Subtract(Convert.ToDecimal(oRow("NetAmount")), Convert.ToDecimal(oRow("CentBalance"))).ToString("0.00")}")
            .AppendLine($"{"Cash Collected :"}{Convert.ToDecimal(oRow("Cash")).ToString("0.00")}")
            .AppendLine($"{"Card Collected :"}{Convert.ToDecimal(oRow("Card")).ToString("0.00")}")
            .AppendLine($"{"Other Collected:"}{Convert.ToDecimal(oRow("Other")).ToString("0.00")}")
            .AppendLine($"{"Changed Amt    :"}{Convert.ToDecimal(oRow("Change")).ToString("0.00")}")
            .AppendLine(CCTVTransactionEndMark)
            .AppendLine()
        End With

        DoPrintingInThread(gsbText.ToString)
    End Sub

    ''' <summary>
    ''' Repeats only the column header row, without begin or end marks.
    ''' </summary>
    Public Sub PrintDetailHeader()

        If Not CCTVEnableIntegration Then
            Exit Sub
        End If

        Dim gsbText As New StringBuilder()

        With gsbText
            .AppendLine()
            .AppendLine($"{"No.  ".PadLeft(CCTVPrintColumn1Width, " "c)}{"Barcode".PadRight(CCTVPrintColumn2Width)}{"Qty".PadLeft(CCTVPrintColumn3Width)}{"Price".PadLeft(CCTVPrintColumn4Width)}{"Disc".PadLeft(CCTVPrintColumn5Width)}")
            .AppendLine()
        End With

        DoPrintingInThread(gsbText.ToString)
    End Sub

    ''' <summary>
    ''' Writes one item row plus a notes line, each block framed by blank lines.
    ''' </summary>
    Public Sub PrintRow(oRow As DataRow)

        If Not CCTVEnableIntegration Then
            Exit Sub
        End If

        Dim gsbText As New StringBuilder()

        With gsbText
            .AppendLine()
            ' For ItemNo 1, Price 12.5 and Discount 0, the item number pads right to "1    ", the
            ' price to "   12.50" (8 wide) and the discount to "  0.00" (6 wide).
            .AppendLine($"{oRow("ItemNo").ToString().PadRight(CCTVPrintColumn1Width, " "c)}{oRow("Barcode").ToString().PadRight(CCTVPrintColumn2Width)}{oRow("UomQty").ToString().PadLeft(CCTVPrintColumn3Width)}{Convert.ToDecimal(oRow("Price")).ToString("0.00").PadLeft(CCTVPrintColumn4Width)}{Convert.ToDecimal(oRow("Discount")).ToString("0.00").PadLeft(CCTVPrintColumn5Width)}")
            ' The notes line is indented by CCTVPrintColumn5Width spaces.
            .AppendLine($"{" ".PadRight(CCTVPrintColumn5Width, " "c)}{oRow("Notes").ToString()}")
            .AppendLine()
        End With

        DoPrintingInThread(gsbText.ToString)
    End Sub

    ''' <summary>
    ''' Same layout as PrintRow with the delete mark appended after the discount column.
    ''' </summary>
    Public Sub PrintRowWithDeleteMark(oRow As DataRow)

        If Not CCTVEnableIntegration Then
            Exit Sub
        End If

        Dim gsbText As New StringBuilder()

        With gsbText
            .AppendLine()
            .AppendLine($"{oRow("ItemNo").ToString().PadRight(CCTVPrintColumn1Width, " "c)}{oRow("Barcode").ToString().PadRight(CCTVPrintColumn2Width)}{oRow("UomQty").ToString().PadLeft(CCTVPrintColumn3Width)}{Convert.ToDecimal(oRow("Price")).ToString("0.00").PadLeft(CCTVPrintColumn4Width)}{Convert.ToDecimal(oRow("Discount")).ToString("0.00").PadLeft(CCTVPrintColumn5Width)}{CCTVTransactionDeleteRowMark}")
            .AppendLine($"{" ".PadRight(CCTVPrintColumn5Width, " "c)}{oRow("Notes").ToString()}")
            .AppendLine()
        End With

        DoPrintingInThread(gsbText.ToString)
    End Sub

    ''' <summary>
    ''' Builds one block for every row still in the table and sends it as a single output.
    ''' </summary>
    Public Sub PrintRowWithDeleteAllMark(dtRecords As DataTable)

        If Not CCTVEnableIntegration Then
            Exit Sub
        End If

        Dim gsbText As New StringBuilder()

        For Each oRow As DataRow In dtRecords.Rows
            ' Fields of a row in the Deleted state cannot be read, so such rows are skipped rather
            ' than printed.
            If Not oRow.RowState = DataRowState.Deleted Then
                With gsbText
                    .AppendLine()
                    .AppendLine($"{oRow("ItemNo").ToString().PadRight(CCTVPrintColumn1Width, " "c)}{oRow("Barcode").ToString().PadRight(CCTVPrintColumn2Width)}{oRow("UomQty").ToString().PadLeft(CCTVPrintColumn3Width)}{Convert.ToDecimal(oRow("Price")).ToString("0.00").PadLeft(CCTVPrintColumn4Width)}{Convert.ToDecimal(oRow("Discount")).ToString("0.00").PadLeft(CCTVPrintColumn5Width)}{CCTVTransactionDeleteAllRowMark}")
                    .AppendLine($"{" ".PadRight(CCTVPrintColumn5Width, " "c)}{oRow("Notes").ToString()}")
                    .AppendLine()
                End With
            End If
        Next

        ' With no remaining rows the empty string is still passed on, which in File mode empties
        ' the monitor file.
        DoPrintingInThread(gsbText.ToString)
    End Sub

    ''' <summary>
    ''' Same layout as PrintRow with the modify mark appended.
    ''' </summary>
    Public Sub PrintRowWithModifyMark(oRow As DataRow)

        If Not CCTVEnableIntegration Then
            Exit Sub
        End If

        Dim gsbText As New StringBuilder()

        With gsbText
            .AppendLine()
            .AppendLine($"{oRow("ItemNo").ToString().PadRight(CCTVPrintColumn1Width, " "c)}{oRow("Barcode").ToString().PadRight(CCTVPrintColumn2Width)}{oRow("UomQty").ToString().PadLeft(CCTVPrintColumn3Width)}{Convert.ToDecimal(oRow("Price")).ToString("0.00").PadLeft(CCTVPrintColumn4Width)}{Convert.ToDecimal(oRow("Discount")).ToString("0.00").PadLeft(CCTVPrintColumn5Width)}{CCTVTransactionModifyRowMark}")
            .AppendLine($"{" ".PadRight(CCTVPrintColumn5Width, " "c)}{oRow("Notes").ToString()}")
            .AppendLine()
        End With

        DoPrintingInThread(gsbText.ToString)
    End Sub

    ''' <summary>
    ''' Printer output is handed to a worker thread so the till does not wait on the spooler; File
    ''' output is written here on the calling thread.
    ''' </summary>
    Private Sub DoPrintingInThread(strTextToPrint As String)
        If CCTVIntegrationMethod = SystemCCTVIntegrationMethod.Printer Then
            ' A separate CCTVPrinting per call carries its own copy of the name and text, so a
            ' later change to these settings does not affect a job already queued.
            Dim CCTVPrinting As New CCTVPrinting()
            CCTVPrinting.CCTVPrinterName = CCTVPrinterName
            CCTVPrinting.CCTVPrinterFont = CCTVPrinterFont
            CCTVPrinting.TextToPrint = strTextToPrint

            SyncLock CCTVPrinting
                ' Jobs queued this way may run in parallel with one another; this code does not
                ' fix their relative order.
                Threading.ThreadPool.QueueUserWorkItem(AddressOf CCTVPrinting.DoPrinting)
            End SyncLock

        ElseIf CCTVIntegrationMethod = SystemCCTVIntegrationMethod.File Then
            ' Overwrites rather than appends, so each block replaces the previous one in the file.
            Using oWriter As New System.IO.StreamWriter(CCTVMonitorFileName, False)
                oWriter.Write(strTextToPrint)
                oWriter.Flush()
                oWriter.Close()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Synchronous version used only by PrintHeaderInfo; it has no Try, so printer or file errors
    ''' propagate to the caller.
    ''' </summary>
    Private Sub DoPrinting(strTextToPrint As String)
        If CCTVIntegrationMethod = SystemCCTVIntegrationMethod.Printer Then
            Using pCCTVPrint As New PCPrint()
                With pCCTVPrint
                    .PrinterFont = CCTVPrinterFont
                    .PrinterSettings.PrinterName = CCTVPrinterName
                    ' StandardPrintController prints without the progress dialog that the default
                    ' controller displays.
                    .PrintController = New StandardPrintController()
                    .TextToPrint = strTextToPrint
                    .Print()
                End With
            End Using
        ElseIf CCTVIntegrationMethod = SystemCCTVIntegrationMethod.File Then
            Using oWriter As New System.IO.StreamWriter(CCTVMonitorFileName, False)
                oWriter.Write(strTextToPrint)
                oWriter.Flush()
                oWriter.Close()
            End Using
        End If

    End Sub

End Class


''' <summary>
''' Carries one job's text, printer name and font to a thread-pool thread.
''' </summary>
Class CCTVPrinting

    Private FTextToPrint As String
    Public Property TextToPrint() As String
        Get
            Return FTextToPrint
        End Get
        Set(value As String)
            FTextToPrint = value
        End Set
    End Property

    Private FCCTVPrinterName As String

    Public Property CCTVPrinterName() As String
        Get
            Return FCCTVPrinterName
        End Get
        Set(value As String)
            FCCTVPrinterName = value
        End Set
    End Property

    Private FCCTVPrinterFont As Font

    Public Property CCTVPrinterFont() As Font
        Get
            Return FCCTVPrinterFont
        End Get
        Set(value As Font)
            FCCTVPrinterFont = value
        End Set
    End Property

    ''' <summary>
    ''' Runs on a thread-pool thread; an unhandled exception there would end the process, so all
    ''' errors are caught and only traced.
    ''' </summary>
    Public Sub DoPrinting()
        Try
            Using pCCTVPrint As New PCPrint()
                With pCCTVPrint
                    .PrinterFont = CCTVPrinterFont
                    .PrinterSettings.PrinterName = CCTVPrinterName
                    .PrintController = New StandardPrintController()
                    .TextToPrint = TextToPrint
                    .Print()
                End With
            End Using
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine(ex.ToString())
        End Try
    End Sub
End Class
