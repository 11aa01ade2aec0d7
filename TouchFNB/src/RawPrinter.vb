Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices
''' <summary>
''' Sends bytes to a Windows printer queue with the RAW data type, so text and control codes reach
''' the device without driver rendering.
''' </summary>
Public Class RawPrinter
    ''' <summary>
    ''' FeedPaper and CutPaper always use this queue name. If no printer has this exact name,
    ''' OpenPrinter fails and nothing is sent.
    ''' </summary>
    Public Const ScanPrintPrinterName As String = "scanprint"

    ' Structure and API declarions:
    <StructLayout(LayoutKind.Sequential)> _
    Public Class DOCINFOA
        ''' <summary>
        ''' Field order must stay pDocName, pOutputFile, pDataType to match the DOC_INFO_1 layout
        ''' that StartDocPrinter reads at level 1.
        ''' </summary>
        <MarshalAs(UnmanagedType.LPStr)> Public pDocName As String
        <MarshalAs(UnmanagedType.LPStr)> Public pOutputFile As String
        <MarshalAs(UnmanagedType.LPStr)> Public pDataType As String
    End Class

    <DllImport("winspool.Drv", EntryPoint:="OpenPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, _
        ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function OpenPrinter(<MarshalAs(UnmanagedType.LPStr)> ByVal szPrinter As String, ByRef hPrinter As IntPtr, ByVal pd As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="ClosePrinter", SetLastError:=True, ExactSpelling:=True, _
        CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="StartDocPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, _
        ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function StartDocPrinter(ByVal hPrinter As IntPtr, ByVal level As Int32, <[In](), MarshalAs(UnmanagedType.LPStruct)> ByVal di As DOCINFOA) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="EndDocPrinter", SetLastError:=True, ExactSpelling:=True, _
        CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function EndDocPrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="StartPagePrinter", SetLastError:=True, ExactSpelling:=True, _
        CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function StartPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="EndPagePrinter", SetLastError:=True, ExactSpelling:=True, _
        CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function EndPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="WritePrinter", SetLastError:=True, ExactSpelling:=True, _
        CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function WritePrinter(ByVal hPrinter As IntPtr, ByVal pBytes As IntPtr, ByVal dwCount As Int32, ByRef dwWritten As Int32) As Boolean
    End Function

    Public Shared Function SendBytesToPrinter(ByVal szPrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Int32) As Boolean
        Dim hPrinter As IntPtr = New IntPtr(0)
        'The printer handle.
        Dim dwError As Integer = 0
        Dim dwWritten As Integer = 0
        'Number of bits written.
        Dim di As New DOCINFOA()
        'The documentname.
        Dim dwRet As Boolean = False

        ' Set up the DOCINFO structure.
        di.pDocName = "My C#.NET RAW Document"
        di.pDataType = "RAW"
        'Assume failure unless you specifically succeed.

        ' Open the printer.
        Dim bOpened As Boolean
        Try
            bOpened = OpenPrinter(szPrinterName.Normalize(), hPrinter, IntPtr.Zero)
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            ' No Windows print spooler (Mono on Linux): the bytes go where the report stand-in
            ' writes its documents, and without such a folder no printer is reported.
            Return WriteToReportOutput(szPrinterName, pBytes, dwCount)
        End Try
        If bOpened Then
            ' Start a document.
            If StartDocPrinter(hPrinter, 1, di) Then
                ' Start a page.
                If StartPagePrinter(hPrinter) Then
                    ' Write your printer-specific bytes to the printer.
                    dwRet = WritePrinter(hPrinter, pBytes, dwCount, dwWritten)
                    ' Each End or Close call runs only when its matching Start or Open succeeded,
                    ' and it runs even when the write fails, so no page, document or handle is
                    ' left open.
                    EndPagePrinter(hPrinter)
                End If
                EndDocPrinter(hPrinter)
            End If
            ClosePrinter(hPrinter)
        End If
        ' If you did not succeed, GetLastError may give more information
        ' about why not.
        If dwRet = False Then
            dwError = Marshal.GetLastWin32Error()
        End If
        Return dwRet
    End Function
    ' SendBytesToPrinter()

    ''' <summary>Appends the bytes to {printer}.raw in the report output folder; False when none is set.</summary>
    Private Shared Function WriteToReportOutput(ByVal szPrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Int32) As Boolean
        Dim sFolder As String = Stimulsoft.Report.StiReport.OutputFolder
        If String.IsNullOrEmpty(sFolder) Then Return False
        Dim bytes(dwCount - 1) As Byte
        Marshal.Copy(pBytes, bytes, 0, dwCount)
        Directory.CreateDirectory(sFolder)
        Using fs As New FileStream(Path.Combine(sFolder, szPrinterName & ".raw"), FileMode.Append)
            fs.Write(bytes, 0, dwCount)
        End Using
        Return True
    End Function

    ' When the function is given a file name, it opens the file, 
    ' reads its binary contents into a new BYTE array, 
    ' then calls SendBytesToPrinter to send those bytes to the printer.
    Public Shared Function SendFileToPrinter(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean
        ' Open the file.
        Dim fs As New FileStream(szFileName, FileMode.Open)
        'Create a BinaryReader on the file.
        Dim br As New BinaryReader(fs)
        ' Dim an array of bytes large enough to hold the file's contents.
        Dim bytes(CInt(fs.Length - 1)) As Byte
        Dim bSuccess As Boolean = False
        ' Your unmanaged pointer.
        Dim pUnmanagedBytes As IntPtr = New IntPtr(0)
        ' Read the contents of the file into the array.
        ' Allocate some unmanaged memory for those bytes.
        ' Copy the managed byte array into the unmanaged array.
        ' Send the unmanaged bytes to the printer.

        Dim nLength As Integer
        ' A file over Int32.MaxValue bytes throws here. An empty file gives a zero-length array
        ' and a zero-byte write.
        nLength = Convert.ToInt32(fs.Length)
        bytes = br.ReadBytes(nLength)
        br.Close()
        ' WritePrinter takes a pointer, so the bytes are copied to unmanaged memory and freed only
        ' after the send returns.
        pUnmanagedBytes = Marshal.AllocCoTaskMem(nLength)
        Marshal.Copy(bytes, 0, pUnmanagedBytes, nLength)
        bSuccess = SendBytesToPrinter(szPrinterName, pUnmanagedBytes, nLength)
        ' Free the unmanaged memory that you allocated earlier.
        Marshal.FreeCoTaskMem(pUnmanagedBytes)
        Return bSuccess
    End Function
    ' SendFileToPrinter()

    ' When the function is given a string and a printer name,
    ' the function sends the string to the printer as raw bytes.
    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        Dim pBytes As IntPtr
        ' The byte count is the character count: each character is sent as its own byte.
        Dim dwCount As Int32
        ' How many characters are in the string?
        dwCount = szString.Length()
        ' Each character, control codes from Chr(0) to Chr(255) included, becomes the one byte of
        ' its code (the ANSI conversion is UTF-8 under Mono, where Chr(250) took two bytes).
        pBytes = Marshal.AllocCoTaskMem(dwCount)
        Marshal.Copy(Text.Encoding.GetEncoding("iso-8859-1").GetBytes(szString), 0, pBytes, dwCount)
        ' Send the converted ANSI string to the printer.
        Dim bSuccess As Boolean = SendBytesToPrinter(szPrinterName, pBytes, dwCount)
        Marshal.FreeCoTaskMem(pBytes)
        ' This returns whatever SendBytesToPrinter reported.
        Return bSuccess
    End Function
    ' SendStringToPrinter()

    Public Shared Sub FeedPaper()
        ' ScanNV starts as an empty string, so N feeds give N CR/LF pairs, and 3
        ' feeds give 6 characters. With a setting below 1, ScanNV is still empty when it is
        ' sent.
        Dim ScanNV As String = ""
        For i As Integer = 1 To DefaultSetting.iScanPaperFeed
            ScanNV = ScanNV & vbCrLf
        Next
        SendStringToPrinter(ScanPrintPrinterName, ScanNV)
    End Sub

    ''' <summary>
    ''' Same as FeedPaper but for a named printer, so keep the two in step.
    ''' </summary>
    Public Shared Sub FeedPaperByPrinter(ByVal sPrinterName As String)
        Dim ScanNV As String = ""
        For i As Integer = 1 To DefaultSetting.iScanPaperFeed
            ScanNV = ScanNV & vbCrLf
        Next
        SendStringToPrinter(sPrinterName, ScanNV)
    End Sub

    Public Shared Sub CutPaper()

        ' Initialize the printer and cut paper
        Dim GS As String = Convert.ToString(Chr(29))
        Dim ESC As String = Convert.ToString(Chr(27))

        ' ESC @ resets the printer before the cut command in the same job. All five codes are
        ' below 128, so the ANSI conversion sends them as the same five bytes.
        Dim sInit As String = ESC + Chr(64)
        Dim sCutPartial As String = GS + Chr(86) + Chr(1)

        'Send commands to the printer.
        sInit += sCutPartial

        SendStringToPrinter(ScanPrintPrinterName, sInit)


    End Sub

    Public Shared Sub CutPaperByPrinter(ByVal sPrinterName As String)

        ' Initialize the printer and cut paper
        Dim GS As String = Convert.ToString(Chr(29))
        Dim ESC As String = Convert.ToString(Chr(27))

        Dim sInit As String = ESC + Chr(64)
        Dim sCutPartial As String = GS + Chr(86) + Chr(1)

        'Send commands to the printer.
        sInit += sCutPartial

        SendStringToPrinter(sPrinterName, sInit)


    End Sub

End Class
