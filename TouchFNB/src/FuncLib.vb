' Gathers the point-of-sale client's shared helpers: cash drawer, pole display, weighing-scale
' barcodes and card swipes, SQL Server access, StiReport printing, audit-table logging and modal
' dialog handling. Most data helpers build SQL text with stQuotedStr and stSqlDateTime and run it
' through ExecSQL or OpenSql. Those report failures through CatchError instead of throwing, so
' callers get an empty table or a default value rather than an exception. Some helpers share
' frmLogin.conn, closing and reopening it around each command; others open their own connection
' from frmLogin.ConnectionString. Modal forms go through ShowDialogWithSplash, and module fields
' carry state between calls, such as scale values set before frmMain.SetItem runs.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Reflection
Imports Stimulsoft.Report
Imports System.IO.Ports
Imports DevExpress.XtraGrid
Imports System.Text.RegularExpressions
Imports System.Math
Imports TouchFNB.Encryption
Imports DevExpress.XtraSplashScreen
Imports System.IO.Compression
Imports System.Net.Sockets
Imports SmartIMSConnectionLib
Imports System.Xml

Module FuncLib
    ''' <summary>
    ''' Hands the executable path from executeEXE to the CallRestart worker thread, which reads it
    ''' after the thread starts.
    ''' </summary>
    Private sExePath As String
    ''' <summary>
    ''' Kind of the last scanned scale barcode, set by GetWeighingItem: 0 for an ordinary barcode, 1
    ''' when the quantity prefix matched, 2 when the amount prefix matched.
    ''' </summary>
    Public iWeighingType As Integer
    ''' <summary>
    ''' Number cut from the scale barcode by GetWeighingItem; whether it is a quantity or an amount
    ''' depends on iWeighingType.
    ''' </summary>
    Public iWeightQtyAmt As Double
    Public isWeightItem As Boolean
    ''' <summary>
    ''' Raw text of the last scan passed to either weighing routine, stored before any parsing so it
    ''' holds the scan even when parsing fails.
    ''' </summary>
    Public sWeightInputBarcode As String
    ''' <summary>
    ''' sPasswordUser is cleared at the start of each CheckUserAccess call and holds the code of the
    ''' user who authorised the last override by password.
    ''' </summary>
    Public sReportType, sNewReportName, sReportFormat, sPasswordUser As String
    Private sLastReportName As String
    ''' <summary>
    ''' Kind of the last scan parsed by GetWeighingMethod2Item: 0 for an ordinary barcode, 1 or 2
    ''' according to which of the two configured prefixes matched.
    ''' </summary>
    Public iWeighingM2Type As Integer
    ''' <summary>
    ''' Amount and quantity cut from a second-method scale barcode; both are set together, only when
    ''' iWeighingM2Type is not 0.
    ''' </summary>
    Public dWeightM2ItemAmount As Double
    Public dWeightM2Quantity As Double

    ''' <summary>
    ''' Native entry point in smartlibrary.dll, called with no arguments, used by KickDrawer when
    ''' the drawer hangs off the printer but no command string is configured.
    ''' </summary>
    Public Declare Ansi Sub OpenDrawer Lib "smartlibrary.dll" ()

    ''' <summary>
    ''' Module-wide report instance; the report routines below each create their own local StiReport
    ''' rather than using it.
    ''' </summary>
    Public SmartReport As New StiReport
    Public glbPositionTableChg As Boolean = False

    ''' <summary>
    ''' Fixed at 60; the command helpers in this module set CommandTimeout to their own value
    ''' instead.
    ''' </summary>
    Public ReadOnly Property DBCommandTimeout() As Integer
        Get
            Return 60
        End Get
    End Property

    ''' <summary>
    ''' Opens the cash drawer when sIsLinkDrawer is "Y", choosing among a raw printer command, the
    ''' native OpenDrawer call, or copying Kick.dbg to a port. paramIsRerun limits the
    ''' bad-image-format recovery below to a single retry.
    ''' </summary>
    Public Sub KickDrawer(Optional paramIsRerun As Boolean = False)
        If sIsLinkDrawer = "Y" Then
            Try
                ' "By Printer" sends to the printer named "drawer"; any other value of sDrawerPort
                ' is treated as a device name for the shell copy.
                If sDrawerPort = "By Printer" Then
                    If sIsUseCashDrawerCommand = "Y" Then
                        ' The configured text of decimal codes is turned into raw characters by
                        ' ConvertDrawerCommand before it goes to the printer.
                        RawPrinter.SendStringToPrinter("drawer", ConvertDrawerCommand(sDrawerCommand))
                    Else
                        Call OpenDrawer()
                    End If


                Else
                    ' Relies on Kick.dbg already holding the drawer bytes in the working folder,
                    ' as ConvertKickCommand writes it; the copy runs hidden and is not waited on.
                    Shell("cmd.exe /C copy Kick.dbg " + sDrawerPort, AppWinStyle.Hide)
                End If
            Catch ex As Exception
                ' The check matches the exception message text, so the recovery depends on this
                ' exact wording being at the start of the message.
                Dim errorText As String = "An attempt was made to load a program with an incorrect format. (Exception from HRESULT"
                If ex.Message.Contains(errorText) Then
                    ' On the first failure the loader tool is run with "setwow" and the kick is
                    ' tried once more with paramIsRerun True; a second failure only reports the
                    ' error, so the recursion stops after one retry.
                    If paramIsRerun = False Then

                        DoRunSetWowCommand("setwow")
                        System.Threading.Thread.Sleep(1000)
                        KickDrawer(True)
                    Else
                        CatchError(50065, "Error Open Cash Drawer. Please Check Printer Status.", ex.Message)
                    End If
                Else
                    CatchError(50065, "Error Open Cash Drawer. Please Check Printer Status.", ex.Message)
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Run a command as Administrator
    ''' </summary>
    ''' <param name="paramArgument">The argument/command that you want to execute</param>

    Private Sub DoRunSetWowCommand(paramArgument As String)
        ' Runs the 64-bit loader at the fixed framework path with the given argument, elevated
        ' through the "runas" verb; when the file is absent nothing happens and KickDrawer still
        ' retries.
        Dim pathCommand As String = "C:\WINDOWS\Microsoft.NET\Framework64\v2.0.50727\Ldr64.exe"
        If System.IO.File.Exists(pathCommand) Then
            Try
                Dim processInfo As New Process
                With processInfo
                    .StartInfo.FileName = pathCommand
                    ' ShellExecute must be on for the "runas" verb to take effect; with it off the
                    ' verb is ignored.
                    .StartInfo.UseShellExecute = True
                    .StartInfo.Verb = "runas"
                    .StartInfo.Arguments = paramArgument
                    .StartInfo.WindowStyle = ProcessWindowStyle.Normal
                    .Start()
                    ' Blocks the caller until the elevated tool exits, so KickDrawer's retry comes
                    ' after the tool has finished.
                    .WaitForExit()
                    .Close()
                End With
            Catch ex As Exception
                CatchError(50065, String.Format("Unable to run command {0} {1}.{2}{2}Please try to run it manually.",
                                                pathCommand, paramArgument, vbCrLf), ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Turns a text of decimal codes into the characters with those codes. Digits are gathered
    ''' until a non-digit ends the number, so "65,66," gives "AB". A number with no non-digit after
    ''' it is never emitted, and a string with no complete number returns Nothing.
    ''' </summary>
    Public Function ConvertDrawerCommand(ByVal sDrawerCode As String)
        Dim sAscii As String
        Dim sText As String
        Dim i As Integer
        For i = 0 To sDrawerCode.Length - 1
            If sDrawerCode(i).ToString >= "0" And sDrawerCode(i).ToString <= "9" Then
                sText = sText + sDrawerCode(i)
            Else
                ' Consecutive separators leave sText empty, so nothing is emitted for them.
                If sText <> "" Then
                    sAscii = sAscii + Chr(CInt(sText))
                End If
                sText = ""
            End If
        Next
        Return sAscii
    End Function
    Public Sub OnScreenKeyboard()
        Call Shell("Keyboard.exe", AppWinStyle.NormalNoFocus)
    End Sub

    ''' <summary>
    ''' Builds the two 20-character pole-display lines for one sale row and hands them to
    ''' CustomerDisplay. Which text goes on each line comes from iDisplayLine1 and iDisplayLine2,
    ''' both using the same five layouts. Any failure, including a missing stock row, is reported as
    ''' error 50166 and nothing is shown.
    ''' </summary>
    Public Sub CustomerDisplayForItem(ByVal dRow As DataRow, dNetAmount As Decimal)
        Try
            Dim sLine1, sLine2 As String
            sLine1 = ""
            sLine2 = ""

            ' A zero quantity skips the display entirely, which also keeps the unit-price division
            ' below from dividing by zero.
            If dRow("UomQty") <> 0 Then

                Dim dUnitPrice As Decimal
                ' Unit price is the line total including tax over the quantity, with the divisor
                ' rounded to a whole number by CInt; Abs is applied when shown, so a negative line
                ' still shows a positive unit price.
                dUnitPrice = CDec(dRow("ItemTotalWGST")) / CInt(dRow("UomQty"))

                ' Layouts: 0 quantity x price, 1 the same right-padded with the net total, 2 the
                ' net total, 3 and 4 a description.
                Select Case iDisplayLine1
                    Case 0 'Qty X UnitPrice
                        sLine1 = dRow("UomQty").ToString + " x " + FormatNumber(Abs(dUnitPrice))
                    Case 1 'Qty X UnitPrice  T:Amount
                        Dim amount As String = "T:" + FormatNumber(dNetAmount)
                        ' With quantity 2, total 10 and a format giving "5.00" and "10.00":
                        ' "2X5.00" is 6 characters plus "T:10.00" is 7, so 13 < 20. The line
                        ' becomes "2x5.00", then 7 spaces, then "T:10.00", exactly 20 characters.
                        If (dRow("UomQty").ToString() + "X" + FormatNumber(Abs(dUnitPrice))).Length + amount.Length < 20 Then
                            sLine1 = dRow("UomQty").ToString + "x" + FormatNumber(Abs(dUnitPrice))
                            For i As Integer = 1 To 20 - sLine1.Length - amount.Length
                                sLine1 += " "
                            Next
                            sLine1 += amount
                        Else
                            ' When the parts do not fit they are joined with no gap;
                            ' CustomerDisplay later cuts the line to 20 characters, so the end of
                            ' the total can be lost.
                            sLine1 = dRow("UomQty").ToString + "x" + FormatNumber(Abs(dUnitPrice)) + "T:" + FormatNumber(dNetAmount)
                        End If

                    Case 2 'Total:Amont
                        sLine1 = "Total: " + FormatNumber(dNetAmount)
                    Case 3 'Description
                        ' If sIsDescription1 is not "Y", layout 3 shows the row's Notes; otherwise
                        ' it reads Description from AcStkAll by StockId and UOM. Layout 4 takes
                        ' the opposite choice, so for a given setting only one of the two uses
                        ' Notes.
                        If sIsDescription1 <> "Y" Then
                            sLine1 = dRow("Notes").ToString
                        Else
                            ' Rows(0) throws when no AcStkAll row matches; the Catch then reports
                            ' the failure and the display is not updated.
                            sLine1 = OpenSql("Select top 1 Description From Acstkall Where Code = " + stQuotedStr(dRow("StockId")) + " and UOM = " + stQuotedStr(dRow("UOM"))).Rows(0)("Description")
                        End If
                    Case 4 ' Description 1
                        If sIsDescription1 = "Y" Then
                            sLine1 = dRow("Notes").ToString()
                        Else
                            sLine1 = OpenSql("Select top 1 Description1 From Acstkall Where Code = " + stQuotedStr(dRow("StockId")) + " and UOM = " + stQuotedStr(dRow("UOM"))).Rows(0)("Description1")
                        End If
                End Select

                ' Second line uses the same five layouts, selected by iDisplayLine2.
                Select Case iDisplayLine2
                    Case 0 'Qty X UnitPrice
                        sLine2 = dRow("UomQty").ToString + " x " + FormatNumber(Abs(dUnitPrice))
                    Case 1 'Qty X UnitPrice  T:Amount
                        Dim amount As String = "T:" + FormatNumber(dNetAmount)
                        If (dRow("UomQty").ToString() + "X" + FormatNumber(Abs(dUnitPrice))).Length + amount.Length < 20 Then
                            sLine2 = dRow("UomQty").ToString + "x" + FormatNumber(Abs(dUnitPrice))
                            For i As Integer = 1 To 20 - sLine2.Length - amount.Length
                                sLine2 += " "
                            Next
                            sLine2 += amount
                        Else
                            sLine2 = dRow("UomQty").ToString + "x" + FormatNumber(Abs(dUnitPrice)) + "T:" + FormatNumber(dNetAmount)
                        End If

                    Case 2 'Total:Amont
                        sLine2 = "Total: " + FormatNumber(dNetAmount)
                    Case 3 'Description
                        If sIsDescription1 <> "Y" Then
                            sLine2 = dRow("Notes").ToString
                        Else
                            sLine2 = OpenSql("Select top 1 Description From Acstkall Where Code = " + stQuotedStr(dRow("StockId")) + " and UOM = " + stQuotedStr(dRow("UOM"))).Rows(0)("Description")
                        End If
                    Case 4 ' Description 1
                        If sIsDescription1 = "Y" Then
                            sLine2 = dRow("Notes").ToString()
                        Else
                            sLine2 = OpenSql("Select top 1 Description1 From Acstkall Where Code = " + stQuotedStr(dRow("StockId")) + " and UOM = " + stQuotedStr(dRow("UOM"))).Rows(0)("Description1")
                        End If
                End Select
                ' Both lines are passed untrimmed; padding and cutting to 20 characters happen in
                ' CustomerDisplay.
                Call CustomerDisplay(sLine1, sLine2)
            End If
        Catch ex As Exception
            CatchError(50166, "Error Getting Data for Customer Display.", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the on-screen customer display form when that is linked, then, when a serial pole
    ''' display is linked, writes both lines to it. The port is opened and closed on every call. A
    ''' serial failure is reported as error 50066 and the port is still disposed.
    ''' </summary>
    Public Sub CustomerDisplay(ByVal sLine1 As String, ByVal sLine2 As String)
        If sIsLinkScreenDisplay = "Y" Then
            If sIsUseNewScreenDisplay = "Y" Then
                ' sIsUseNewScreenDisplay selects which of the two screen forms is refreshed; the
                ' line texts are not passed to either form.
                frmDisplay2.RefreshScreen()
            Else
                frmDisplay.RefreshScreen()
            End If

        End If
        If sIsLInkDisplay = "Y" Then
            Dim i As Integer
            frmMain.EnableDisplay(False)
            ' A fresh SerialPort per call; without the manual settings it keeps SerialPort's
            ' defaults of 9600 baud, 8 data bits, no parity and one stop bit.
            Dim sp As New SerialPort
            Try
                sp.PortName = sDisplayPort
                If sManualDisPlaySetting = "Y" Then
                    sp.BaudRate = CInt(sDisplayBaudRate)
                    sp.DataBits = CInt(sDisplayDataBit)
                    ' Stop-bit texts other than "1", "1.5" or "2" leave the default in place.
                    If sDisplayStopBit = "1" Then
                        sp.StopBits = StopBits.One
                    ElseIf sDisplayStopBit = "1.5" Then
                        sp.StopBits = StopBits.OnePointFive
                    ElseIf sDisplayStopBit = "2" Then
                        sp.StopBits = StopBits.Two
                    End If

                    ' Parity is compared case-insensitively; any text other than NONE, ODD, EVEN
                    ' or MARK falls through to Space.
                    If sDisplayParity.ToUpper = "NONE" Then
                        sp.Parity = Parity.None
                    ElseIf sDisplayParity.ToUpper = "ODD" Then
                        sp.Parity = Parity.Odd
                    ElseIf sDisplayParity.ToUpper = "EVEN" Then
                        sp.Parity = Parity.Even
                    ElseIf sDisplayParity.ToUpper = "MARK" Then
                        sp.Parity = Parity.Mark
                    Else
                        sp.Parity = Parity.Space
                    End If
                End If

                sp.Open()
                ' Character 12 (form feed) is written on its own before the padded text.
                sp.Write(Convert.ToString(ChrW(12)))

                ' Each line is padded with spaces or cut to exactly 20 characters, so "Total:
                ' 5.00" (11 characters) gets 9 spaces. The second line therefore always starts at
                ' character 21 of the 40 sent.
                If sLine1.Length < 20 Then
                    For i = 1 To 20 - sLine1.Length
                        sLine1 = sLine1 + " "
                    Next
                ElseIf sLine1.Length > 20 Then
                    sLine1 = sLine1.Substring(0, 20)
                End If

                If sLine2.Length < 20 Then
                    For i = 1 To 20 - sLine2.Length
                        sLine2 = sLine2 + " "
                    Next
                ElseIf sLine2.Length > 20 Then
                    sLine2 = sLine2.Substring(0, 20)
                End If
                Threading.Thread.Sleep(100)
                ' Code page 0 selects the system's default ANSI encoding, so characters outside it
                ' are replaced when written.
                sp.Encoding = Encoding.GetEncoding(0)
                sp.Write(sLine1 + sLine2)
                sp.Close()
            Catch ex As Exception
                CatchError(50066, "Error Communicate with Customer Display.", ex.Message)
            End Try
            ' Disposed after the Try, so the port is released whether or not writing succeeded.
            sp.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Concatenates each character's Asc code in upper-case hex with no padding, so "AB" gives
    ''' "4142" but character 10 gives only "A"; results are therefore not fixed-width. An empty
    ''' input returns Nothing.
    ''' </summary>
    Public Function StringToHex(text As String) As String
        Dim myHex As String
        Dim myChar As Integer
        For myChar = 0 To text.Length - 1
            myHex = myHex + Asc(text.Substring(myChar, 1)).ToString("x").ToUpper
        Next
        Return myHex
    End Function

    ''' <summary>
    ''' Same decimal-code parsing as ConvertDrawerCommand, but using Char.IsNumber, and the
    ''' resulting characters are written to Kick.dbg for the port path of KickDrawer. A number must
    ''' be followed by a non-digit to be included.
    ''' </summary>
    Public Sub ConvertKickCommand(ByVal KickCommand As String)
        Try
            Dim i, iLength As Integer
            Dim bNotNum As Boolean = False

            Dim sAscii As String = ""
            Dim sCode As String = ""
            iLength = KickCommand.Length
            For i = 0 To iLength - 1
                If Char.IsNumber(KickCommand(i)) Then
                    bNotNum = True
                    sCode = sCode + CStr(KickCommand(i))
                Else
                    bNotNum = False
                End If

                If bNotNum = False And sCode <> "" Then
                    sAscii = sAscii + Chr(CInt(sCode))
                    sCode = ""

                End If
            Next
            ' WriteTextFile overwrites Kick.dbg and adds a line break after the bytes;
            ' File.CreateText writes UTF-8, so codes above 127 become more than one byte in the
            ' file.
            WriteTextFile("Kick.dbg", sAscii, False)
        Catch ex As Exception
            CatchError(50067, "Error Generate Open Cash Command", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites or appends according to AppendFile, always ending the text with a line break; a
    ''' failure is reported as error 50068 instead of being thrown.
    ''' </summary>
    Public Sub WriteTextFile(ByVal FileName As String, ByVal TextToWrite As String, ByVal AppendFile As Boolean)
        Try
            Dim t As StreamWriter
            If Not AppendFile Then
                t = File.CreateText(FileName)
            Else
                t = File.AppendText(FileName)
            End If
            t.WriteLine(TextToWrite)
            t.Close()
        Catch ex As Exception
            CatchError(50068, "Error Write to Text File.", ex.Message)
        End Try
    End Sub

#Region "Weighing Machine"
    ''' <summary>
    ''' Reads a scale barcode: if its prefix matches the quantity or amount prefix, the item code
    ''' and the number are cut out by the configured positions and the item is added by its code.
    ''' Otherwise the whole scan goes to frmMain.SetItem. The module fields are set before SetItem
    ''' is called, so anything reading them during that call sees this scan.
    ''' </summary>
    Public Function GetWeighingItem(ByVal sWeighingCode As String) As Boolean
        sWeightInputBarcode = sWeighingCode
        Try
            Dim curVal As [String]
            Dim sWeightPrefix As String

            isWeightItem = False

            ' Mid takes a 1-based start and a length, so here iWeightPrefixTo is used as the
            ' number of prefix characters, while the slices below compute a length from From and
            ' To.
            sWeightPrefix = Mid(sWeighingCode, iWeightPrefixFrom, iWeightPrefixTo)
            If sWeightPrefix = sWeightPrefixQty Then
                iWeighingType = 1
                isWeightItem = True
            ElseIf sWeightPrefix = sWeightPrefixAmt Then
                iWeighingType = 2
                isWeightItem = True
            Else
                iWeighingType = 0
                isWeightItem = False
            End If

            If iWeighingType <> 0 Then
                Dim sBarcode, sWeight As String

                ' From and To are inclusive 1-based positions: From 3 and To 7 give a length of 7
                ' − 3 + 1 = 5 characters.
                curVal = Mid(sWeighingCode, iWeightBarcodeFrom, iWeightBarcodeTo - iWeightBarcodeFrom + 1)
                sBarcode = curVal
                curVal = Mid(sWeighingCode, iWeightQtyAmtFrom, iWeightQtyAmtTo - iWeightQtyAmtFrom + 1)
                sWeight = curVal
                ' A number that CDbl cannot convert throws here, which sends control to the
                ' fallback in the Catch.
                iWeightQtyAmt = CDbl(sWeight)
                frmMain.SetItem(sBarcode, 1)
            Else
                iWeighingType = 0
                frmMain.SetItem(sWeighingCode, 1)
            End If
        Catch ex As Exception
            ' Fallback: the scan is treated as a plain barcode when AcStkAll has it in BarCode;
            ' otherwise a dialog reports an invalid scan.
            iWeighingType = 0
            isWeightItem = False
            If stIsCodeValid("AcStkAll", "BarCode", sWeighingCode) Then
                frmMain.SetItem(sWeighingCode, 1)
            Else
                ShowWaitDialog("Invalid Barcode Or Error Reading Weighing Machine Barcode.", True)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Second scale-barcode format carrying both an amount and a quantity. Same flow as
    ''' GetWeighingItem: the prefix decides type 1 or 2, positions cut out the item code, amount and
    ''' quantity, and the item is added by its code. An unmatched prefix or a parse failure treats
    ''' the scan as an ordinary barcode.
    ''' </summary>
    Public Sub GetWeighingMethod2Item(ByVal sWeighingCode As String)
        sWeightInputBarcode = sWeighingCode

        Try
            Dim curVal As [String]
            Dim sWeightPrefix As String

            isWeightItem = False

            ' As in GetWeighingItem, the To setting acts as the prefix length passed to Mid.
            sWeightPrefix = Mid(sWeighingCode, iWeightM2PrefixFrom, iWeightM2PrefixTo)

            If sWeightPrefix = sWeightM2PrefixQtyWithDecimal Then
                iWeighingM2Type = 1
                isWeightItem = True
            ElseIf sWeightPrefix = sWeightM2PrefixQtyWithoutDecimal Then
                iWeighingM2Type = 2
                isWeightItem = True
            Else
                iWeighingM2Type = 0
                isWeightItem = False
            End If

            If iWeighingM2Type <> 0 Then
                Dim sBarcode, sWeight As String

                Dim sAmount As String
                curVal = Mid(sWeighingCode, iWeightM2BarcodeFrom, iWeightM2BarcodeTo - iWeightM2BarcodeFrom + 1)
                sBarcode = curVal
                curVal = Mid(sWeighingCode, iWeightM2AmtFrom, iWeightM2AmtTo - iWeightM2AmtFrom + 1)
                sAmount = curVal

                curVal = Mid(sWeighingCode, iWeightM2QtyFrom, iWeightM2QtyTo - iWeightM2QtyFrom + 1)
                sWeight = curVal

                ' Both numbers are converted before SetItem is called, so a bad digit in either
                ' falls to the Catch without adding the weighed item.
                dWeightM2ItemAmount = CDbl(sAmount)
                dWeightM2Quantity = CDbl(sWeight)

                frmMain.SetItem(sBarcode, 1)
            Else
                iWeighingM2Type = 0
                frmMain.SetItem(sWeighingCode, 1)
            End If
        Catch ex As Exception
            iWeighingM2Type = 0
            isWeightItem = False
            If stIsCodeValid("AcStkAll", "BarCode", sWeighingCode) Then
                frmMain.SetItem(sWeighingCode, 1)
            Else
                ShowWaitDialog("Invalid Barcode Or Error Reading Weighing Machine Barcode.", True)
            End If
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Returns the terminal's current document number for the document type, formed as
    ''' DocumentGroup followed by LastNumber, so "CS" and 1005 give "CS1005". It only reads;
    ''' UpdateLastDocNo advances the counter.
    ''' </summary>
    Public Function GetLastDocNo(ByVal sTerminal As String, ByVal sDocumentType As String) As String
        Try
            Dim sSql As String
            sSql = "select DocumentGroup,LastNumber from sysdocno Where Terminal = " + stQuotedStr(sTerminal) + " and DocumentType = " + stQuotedStr(sDocumentType)
            Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
            Dim dt As New DataTable
            da.Fill(dt)
            da.Dispose()
            ' No sysdocno row for the terminal and type throws here; the Catch reports it, closes
            ' any wait dialog, opens the setup wizard and returns Nothing.
            Return dt.Rows(0)("DocumentGroup").ToString() + dt.Rows(0)("LastNumber").ToString()
        Catch ex As Exception
            CatchError(50070, "Error Generate Next Document No. Please Check the Terminal Setting", ex.Message)
            If frmDialog.Created Then
                frmDialog.Close()
            End If
            ShowDialogWithSplash(frmMain, frmSetupWizard)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Advances the sysdocno counter for the terminal and document type by one; the increment is
    ''' done by the server in the UPDATE statement rather than by writing back a value read earlier.
    ''' </summary>
    Public Sub UpdateLastDocNo(ByVal sTerminal As String, ByVal sDocumentType As String)
        Dim sSql As String
        sSql = "Update SysDocNo Set LastNumber = LastNumber + 1 where DocumentType =" + stQuotedStr(sDocumentType) + " and Terminal = " + stQuotedStr(sTerminal)
        Dim conn As SqlConnection = Nothing
        Try
            conn = New SqlConnection(frmLogin.ConnectionString)
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            Dim com As New SqlCommand(sSql, conn)
            com.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(50070, "Error Generate Next Document No.", ex.Message)
        End Try

        conn.Close()
    End Sub

    ''' <summary>
    ''' Sets the message on the shared transaction dialog and shows it modally over frmMain; Refresh
    ''' runs only after the modal dialog has closed.
    ''' </summary>
    Public Sub ShowTrxDialog(ByVal sText As String, ByVal bShowButton As Boolean)
        frmTrxDialog.lblText.Text = sText
        If bShowButton Then
            ShowDialogWithSplash(frmMain, frmTrxDialog)
        Else
            ShowDialogWithSplash(frmMain, frmTrxDialog)
        End If
        frmTrxDialog.Refresh()
    End Sub

    Public Sub ShowTrxWarningDialog(ByVal sText As String, ByVal bShowButton As Boolean)
        frmTrxWarningDialog.lblText.Text = sText
        If bShowButton Then
            ShowDialogWithSplash(frmMain, frmTrxWarningDialog)
        Else
            ShowDialogWithSplash(frmMain, frmTrxWarningDialog)
        End If
        frmTrxWarningDialog.Refresh()
    End Sub

    ''' <summary>
    ''' Closes the memo dialog if it is open, sets the warning label and message, then shows it
    ''' modally over frmMain.
    ''' </summary>
    Public Sub ShowTrxMemoDialog(ByVal sText As String, ByVal bShowButton As Boolean, ByVal bIsWarning As Boolean)
        If frmTrxMemoDialog IsNot Nothing Then
            frmTrxMemoDialog.Close()
        End If

        If bIsWarning = True Then
            frmTrxMemoDialog.lblWarning.Visible = True
        Else
            frmTrxMemoDialog.lblWarning.Visible = False
        End If

        frmTrxMemoDialog.MemoEditMessage.Text = sText
        If bShowButton Then
            ShowDialogWithSplash(frmMain, frmTrxMemoDialog)
        Else
            ShowDialogWithSplash(frmMain, frmTrxMemoDialog)
        End If
        frmTrxMemoDialog.Refresh()
    End Sub

    ''' <summary>
    ''' With bShowButton the message dialog is modal with an OK button, owned by frmLogin while that
    ''' form is visible and by frmMain otherwise. Without it the dialog is shown modeless and the
    ''' call returns at once, leaving the caller to close it with CloseWaitDialog.
    ''' </summary>
    Public Sub ShowWaitDialog(ByVal sText As String, Optional ByVal bShowButton As Boolean = False, Optional ByVal TitleText As String = "")
        ' Disposing a created instance makes the next reference produce a fresh default form, so a
        ' title set by an earlier call does not carry over.
        If frmDialog.Created Then frmDialog.Dispose()
        frmDialog.lblText.Text = sText
        If TitleText <> "" Then
            frmDialog.lblDialogTitle.Text = TitleText
            frmDialog.lblDialogTitle.Visible = True
        End If
        If bShowButton Then
            frmDialog.btnOK.Visible = True
            If frmLogin.Visible Then
                ShowDialogWithSplash(frmLogin, frmDialog)
            Else
                ShowDialogWithSplash(frmMain, frmDialog)
            End If
        Else
            frmDialog.btnOK.Visible = False
            frmDialog.Show()
        End If
        ' Forces a repaint so a modeless "please wait" text shows even while the caller keeps the
        ' UI thread busy.
        frmDialog.Refresh()
    End Sub

    ''' <summary>
    ''' Closes the shared frmDialog instance, whatever form is passed in.
    ''' </summary>
    Public Sub CloseWaitDialog(Optional ByVal frm As Form = Nothing)
        frmDialog.Close()
    End Sub

    ''' <summary>
    ''' Shows the confirmation modally over frmMain and returns the result its buttons set.
    ''' </summary>
    Public Function ShowConfirmDialog(ByVal sText As String, Optional ByVal bIsWarning As Boolean = False) As DialogResult
        frmConfirmDialog.lblText.Text = sText
        ' A warning question is shown in red.
        frmConfirmDialog.lblText.ForeColor = If(bIsWarning, Color.Red, Color.FromArgb(92, 93, 95))
        ShowDialogWithSplash(frmMain, frmConfirmDialog)
        Return frmConfirmDialog.DialogResult
    End Function

    ''' <summary>
    ''' Builds a quoted SQL literal as year-month-day hour:minute:second without zero padding or
    ''' milliseconds, so fractions of a second are dropped.
    ''' </summary>
    Public Function stSqlDateTime(ByVal dDate As DateTime) As String
        Return "'" + dDate.Year.ToString + "-" + dDate.Month.ToString + "-" + _
            dDate.Day.ToString + " " + dDate.Hour.ToString + ":" + _
            dDate.Minute.ToString + ":" + dDate.Second.ToString + "'"
    End Function

    ''' <summary>
    ''' Makes a single-quoted SQL string literal, doubling embedded quotes: it's becomes 'it''s'.
    ''' Nothing becomes ''.
    ''' </summary>
    Public Function stQuotedStr(ByVal sStr As String) As String
        If sStr Is Nothing Then sStr = String.Empty
        sStr = sStr.Replace("'", "''")
        Return "'" + sStr + "'"
    End Function

    'Report

    Public Sub GenReportDataset(ByVal dt As DataSet, ByVal sReportName As String, ByVal PrintType As Integer)
        ' Loads the named .mrt from the Report folder, adds a SysCompanyProfile table to the
        ' caller's DataSet, so that DataSet is changed, and registers all its tables with the
        ' report.
        Try
            Dim Report As New StiReport
            Report.Load(Application.StartupPath + "\Report\" + sReportName)
            Dim da As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da.Fill(dt, "SysCompanyProfile")
            da.Dispose()
            Report.RegData(dt)
            ' PrintType 0 previews, 1 opens the designer, 2 prints one copy without a print
            ' dialog; any other value does nothing after loading.
            Select Case PrintType
                Case 0
                    Report.Show()
                Case 1
                    Report.Design()
                Case 2
                    Report.Print(False, 1)
            End Select
        Catch ex As Exception
            CatchError(50073, "Error Generating Report.", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If either the user name or the password is empty, Windows integrated security is used and
    ''' both are left out; otherwise SQL authentication is used. Example: server "S", database "D",
    ''' user "" gives "Data Source=S;Initial Catalog=D;Integrated Security=True".
    ''' </summary>
    Public Function GenConnString(ByVal ServerName As String, ByVal Database As String, ByVal Username As String, ByVal Password As String) As String
        If Username = "" Or Password = "" Then
            GenConnString = "Data Source=" + ServerName + ";Initial Catalog=" + Database + ";Integrated Security=True"
        Else
            GenConnString = "Data Source=" + ServerName + ";Initial Catalog=" + Database + ";Persist Security Info=True;User ID=" + Username + ";Password=" + Password + ""
        End If
    End Function

    ''' <summary>
    ''' True when the logged-in user's in-memory access table has any row for the transaction ID; no
    ''' prompt is shown and the database is not queried.
    ''' </summary>
    Public Function CheckUserAccessIsGranted(ByVal TranId As String) As Boolean
        Dim bIsGranted As Boolean = False
        Try
            Dim dr As DataRow()
            ' TranId is inserted into a DataTable filter expression as is, so it must be a numeric
            ' literal for the comparison to work.
            dr = frmMain.dtUserAccess.Select("TranID = " + TranId)
            If dr.Length > 0 Then
                bIsGranted = True
            Else
                bIsGranted = False

            End If
        Catch ex As Exception
            CatchError(50074, "Error Check User Access Level.", ex.Message)
        End Try
        Return bIsGranted
    End Function

    ''' <summary>
    ''' Grants a module right to the logged-in user, or else asks for a password and checks the
    ''' right of the user it identifies in SysModuleUser. A granted override stores that user's code
    ''' in sPasswordUser, logs it to SysLogUserActivity and, outside ID 10250, in
    ''' frmMain.GrantAccessUserCode. A cancelled password dialog makes no branch return, so the
    ''' function ends with Boolean's default False.
    ''' </summary>
    Public Function CheckUserAccess(ByVal TranId As String) As Boolean
        Try
            Dim dr, drAccess As DataRow()
            dr = frmMain.dtSysModule.Select("TranID=" + TranId)
            sPasswordUser = ""
            drAccess = frmMain.dtUserAccess.Select("TranID = " + TranId)
            ' ID 10250 is special: when its TranCode is "Allow F5 Change Qty" it behaves like any
            ' other right. Otherwise the meaning is reversed: holding the right returns False and
            ' lacking it returns True, and both outcomes return before any prompt.
            If TranId = 10250 Then
                If dr(0)("TranCode") = "Allow F5 Change Qty" Then
                    For Each r As DataRow In drAccess
                        Return True
                    Next
                Else
                    If drAccess.Length > 0 Then
                        Return False
                    Else
                        Return True
                    End If
                End If

            Else
                For Each r As DataRow In drAccess
                    Return True
                Next
            End If


            ' Reached only when the current user lacks the right; the password identifies another
            ' user whose own right is then checked.
            If frmPassword.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim sCode As String = ""
                ' A CurrentPassword already set on the password form is taken as the user code
                ' directly; otherwise the typed password is resolved with GetUserCode, which
                ' yields "" for no match or more than one match.
                If frmPassword.CurrentPassword <> "" Then

                    sCode = frmPassword.CurrentPassword
                Else
                    sCode = GetUserCode(frmPassword.txtPassword.Text)
                End If

                Dim sSql As String
                ' Parameterised lookup; an empty user code from a failed password match finds no
                ' row and leads to the denial message.
                sSql = "select TranID from SysModuleUser Where TranID = @TranID and UserCode  = @UserCode"
                Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
                da.SelectCommand.Parameters.Add("@TranID", SqlDbType.VarChar).Value = TranId
                da.SelectCommand.Parameters.Add("@UserCode", SqlDbType.VarChar).Value = sCode
                Dim dt As New DataTable
                da.Fill(dt)
                da.Dispose()
                If TranId = 10250 Then
                    If dr(0)("TranCode") = "Allow F5 Change Qty" Then
                        If dt.Rows.Count > 0 Then
                            sPasswordUser = sCode
                            InsertUserActivityLog(sPasswordUser, TranId)
                            Return True
                        Else
                            ShowWaitDialog("Permission Denied. You have No Access Right", True)
                            Return False
                        End If
                    Else

                        If dt.Rows.Count > 0 Then
                            ShowWaitDialog("Permission Denied. You have No Access Right", True)
                            Return False
                        End If
                    End If
                Else

                    If dt.Rows.Count > 0 Then
                        sPasswordUser = sCode
                        InsertUserActivityLog(sPasswordUser, TranId)
                        frmMain.GrantAccessUserCode = sPasswordUser
                        Return True
                    Else
                        ShowWaitDialog("Permission Denied. You have No Access Right", True)
                        Return False
                    End If
                End If
            End If
        Catch ex As Exception
            CatchError(50074, "Error Check User Access Level.", ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Writes one override record: the authorising user, the transaction ID as TranCode, this
    ''' terminal, the current sales number from frmMain as description, and the server's GETDATE().
    ''' </summary>
    Private Sub InsertUserActivityLog(ByVal sUserCode As String, ByVal TranId As String)
        Dim sql As String = "Insert Into SysLogUserActivity(UserCode,TranCode,Terminal,Description,TrxDate,TableName,TrxType)Values(@UserCode,@TranCode,@Terminal,@Description,GETDate(),'','')"
        Using conn As New SqlConnection(frmLogin.ConnectionString)
            Using oCom As New SqlCommand(sql, conn)
                ' CommandTimeout is in seconds, so 100000 is over a day; the same value is used by
                ' the command helpers below.
                oCom.CommandTimeout = 100000
                oCom.Parameters.Add("@UserCode", SqlDbType.VarChar).Value = sUserCode
                oCom.Parameters.Add("@TranCode", SqlDbType.VarChar).Value = TranId
                oCom.Parameters.Add("@Terminal", SqlDbType.VarChar).Value = sTerminal
                oCom.Parameters.Add("@Description", SqlDbType.VarChar).Value = frmMain.lblSalesNo.Text
                Try
                    conn.Open()
                    oCom.ExecuteNonQuery()
                Catch ex As Exception
                    CatchError(50075, "Error Executing Sql Command.Process Abort.", "ExecSQL" + vbCrLf + sql + vbCrLf + vbCrLf + ex.Message)
                End Try
            End Using
        End Using
    End Sub

    'Check Deactivate
    Public Function CheckDeActivate() As Boolean
        ' Shows the password form and returns True only when the typed text equals the fixed
        ' literal; any other outcome reaches the end of the function and returns Boolean's default
        ' False.
        Dim result As DialogResult

        result = frmPassword.ShowDialog()
        If result = System.Windows.Forms.DialogResult.OK Then
            If frmPassword.txtPassword.Text = "YOUR_DEACTIVATE_PASSWORD" Then
                Return True
            Else
            End If
        Else
        End If
    End Function

    'ExecSQL Command with return a Boolean value
    Public Function ExecSQLCmd(ByVal sql As String, ByVal sErrorCode As Integer) As Boolean
        ' Runs a non-query on the shared frmLogin.conn and returns False after showing and logging
        ' the error with the caller's code, True otherwise.
        Dim bRes As Boolean = True
        Dim oCom As New SqlCommand(sql, frmLogin.conn)
        oCom.CommandTimeout = 100000
        Try
            ' The shared connection is closed and then opened again, so each command starts on a
            ' freshly opened connection whatever state an earlier caller left it in.
            frmLogin.conn.Close()
            If frmLogin.conn.State <> ConnectionState.Open Then
                frmLogin.conn.Open()
            End If
            oCom.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(sErrorCode, "Error Executing Sql Command.Process Abort.", "ExecSQLCmd-Boolean" + vbCrLf + sql + vbCrLf + vbCrLf + ex.Message)
            bRes = False
        End Try
        frmLogin.conn.Close()
        Return bRes
    End Function
    'ExecSQL Command
    Public Function ExecSQLCmd(ByVal sql As String) As String
        ' Same as the Boolean form but silent: it returns "" on success, or the failing SQL and
        ' the exception message as text for the caller to show.
        Dim oCom As New SqlCommand(sql, frmLogin.conn)
        Dim sRes As String = String.Empty
        Try
            frmLogin.conn.Close()
            If frmLogin.conn.State <> ConnectionState.Open Then
                frmLogin.conn.Open()
            End If
            oCom.CommandTimeout = 100000
            oCom.ExecuteNonQuery()
        Catch ex As Exception
            ' The error text is returned from inside the Catch, so this path skips the close
            ' below.
            Return "Error on: " + sql + vbCrLf + vbCrLf + ex.Message
        End Try

        If frmLogin.Created Then frmLogin.conn.Close()
        Return String.Empty
    End Function

    ''' <summary>
    ''' Runs a non-query on frmLogin.conn; errors are shown and logged as 50075 and not passed on,
    ''' so the caller cannot tell success from failure.
    ''' </summary>
    Public Sub ExecSQL(ByVal sql As String)
        Dim oCom As New SqlCommand(sql, frmLogin.conn)
        Try
            oCom.CommandTimeout = 100000
            frmLogin.conn.Close()
            If frmLogin.conn.State <> ConnectionState.Open Then
                frmLogin.conn.Open()
            End If

            oCom.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(50075, "Error Executing Sql Command.Process Abort.", "ExecSQL" + vbCrLf + sql + vbCrLf + vbCrLf + ex.Message)
        End Try
        ' Closes the shared connection only while frmLogin exists as a created form.
        If frmLogin.Created Then frmLogin.conn.Close()
    End Sub

    ''' <summary>
    ''' Same as ExecSQL but on a new connection built from the given connection string, closed at
    ''' the end on both paths.
    ''' </summary>
    Public Sub ExecSQL(ByVal sConnectionString As String, ByVal sql As String)
        Dim conn As New SqlConnection(sConnectionString)
        Dim oCom As New SqlCommand(sql, conn)
        Try
            oCom.CommandTimeout = 100000
            conn.Close()
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            oCom.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(50075, "Error Executing Sql Command.Process Abort.", "ExecSQL" + vbCrLf + sql + vbCrLf + vbCrLf + ex.Message)
        End Try
        conn.Close()
    End Sub

    ''' <summary>
    ''' Returns the number of rows affected, or 0 when the command fails, since i keeps its default.
    ''' </summary>
    Public Function ExecSQLNonQuery(ByVal sql As String) As Integer
        Dim i As Integer
        Dim oCom As New SqlCommand(sql, frmLogin.conn)
        Try
            oCom.CommandTimeout = 100000
            frmLogin.conn.Close()
            If frmLogin.conn.State <> ConnectionState.Open Then
                frmLogin.conn.Open()
            End If

            i = oCom.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(50075, "Error Executing Sql Command.Process Abort.", "ExecSQLNonQuery" + vbCrLf + sql + vbCrLf + vbCrLf + ex.Message)
            ' The error path jumps to the close; a successful run returns the count from above.
            GoTo terr
        End Try
        Return i
terr:
        frmLogin.conn.Close()
        Return i

    End Function

    ''' <summary>
    ''' Fills a new table from the login database; on failure the error is shown and logged and an
    ''' empty table is returned, never Nothing, so callers that read Rows(0) then fail there.
    ''' </summary>
    Public Function OpenSql(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter(sql, frmLogin.ConnectionString)
        Try
            da.Fill(dt)
            da.Dispose()
        Catch ex As Exception
            CatchError(50075, "Error Fill Data Table. Process Abort.", "OpenSql" + vbCrLf + sql + vbCrLf + vbCrLf + ex.Message)

        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Same as OpenSql but against the given connection string.
    ''' </summary>
    Public Function OpenSql(ByVal sConnectionString As String, ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter(sql, sConnectionString)
        Try
            da.Fill(dt)
            da.Dispose()
        Catch ex As Exception
            CatchError(50075, "Error Fill Data Table. Process Abort.", "OpenSql" + vbCrLf + sql + vbCrLf + vbCrLf + ex.Message)

        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Catch Form Error Handling
    ''' </summary>
    ''' <param name="iTranID"></param>
    ''' <param name="sSummary"></param>
    ''' <param name="sDetail"></param>
    ''' <remarks></remarks>
    Public Sub CatchError(ByVal iTranID As Integer, ByVal sSummary As String, ByVal sDetail As String, Optional ByVal sReference As String = "")
        ' Shows the error dialog modally first, then writes a SysLogTrxErr row through the typed
        ' adapter, so the log entry is only written after the user closes the dialog.
        frmErrorDialog.sErrorID = iTranID.ToString
        frmErrorDialog.lblTransactionID.Text = "Transaction ID :" + iTranID.ToString
        frmErrorDialog.lblSummary.Text = sSummary
        frmErrorDialog.txtErrorDetail.Text = sDetail
        ShowDialogWithSplash(frmMain, frmErrorDialog)

        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogTrxErrTableAdapter
        dr = dt.SysLogTrxErr.NewRow
        dr.BeginEdit()
        dr.Item("ModuleCode") = iTranID.ToString
        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("TrxDate") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")
        ' With a reference the stored message reads "reference: detail"; without one only the
        ' detail is stored.
        dr.Item("ErrorMessage") = If(sReference = "", sDetail, sReference & ": " & sDetail)

        dr.EndEdit()
        dt.SysLogTrxErr.Rows.Add(dr)
        da.Update(dt.SysLogTrxErr)

    End Sub

    ''' <summary>
    ''' Writes the same SysLogTrxErr row as CatchError without showing any dialog, for paths that
    ''' must not block on the user.
    ''' </summary>
    Public Sub InsertError(ByVal iTranID As Integer, ByVal sSummary As String, ByVal sDetail As String)
        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogTrxErrTableAdapter
        dr = dt.SysLogTrxErr.NewRow
        dr.BeginEdit()
        dr.Item("ModuleCode") = iTranID.ToString
        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("TrxDate") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")
        dr.Item("ErrorMessage") = sDetail

        dr.EndEdit()
        dt.SysLogTrxErr.Rows.Add(dr)
        da.Update(dt.SysLogTrxErr)
    End Sub

    ''' <summary>
    ''' Adds one row to the web API request log table holding the request body, success flag,
    ''' result, cashier and client time, through the typed adapter.
    ''' </summary>
    Public Sub InsertGivadoWebAPIRequestLog(ByVal sRequestBody As String, ByVal sIsSuccess As String, ByVal sRequestResult As String)
        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogGivadoWebAPIRequestTableAdapter
        dr = dt.SysLogGivadoWebAPIRequest.NewRow
        dr.BeginEdit()
        dr.Item("JsonRequestBody") = sRequestBody.ToString
        dr.Item("IsSuccess") = sIsSuccess.ToString
        dr.Item("RequestResult") = sRequestResult

        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("TrxDate") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")

        dr.EndEdit()
        dt.SysLogGivadoWebAPIRequest.Rows.Add(dr)
        da.Update(dt.SysLogGivadoWebAPIRequest)


    End Sub

    ''' <summary>
    ''' Same log row as the overload above, with the order ID stored as well.
    ''' </summary>
    Public Sub InsertGivadoWebAPIRequestLog(ByVal sRequestBody As String, ByVal sIsSuccess As String, ByVal sRequestResult As String, ByVal sSolvaDexOrderID As String)
        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogGivadoWebAPIRequestTableAdapter
        dr = dt.SysLogGivadoWebAPIRequest.NewRow
        dr.BeginEdit()
        dr.Item("JsonRequestBody") = sRequestBody.ToString
        dr.Item("IsSuccess") = sIsSuccess.ToString
        dr.Item("RequestResult") = sRequestResult

        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("TrxDate") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")
        dr.Item("SolvaDexOrderID") = sSolvaDexOrderID

        dr.EndEdit()
        dt.SysLogGivadoWebAPIRequest.Rows.Add(dr)
        da.Update(dt.SysLogGivadoWebAPIRequest)


    End Sub

    ''' <summary>
    ''' Logs one message exchanged with a card terminal, tagged with this terminal's ID.
    ''' </summary>
    Public Sub InsertCreditCardTerminalLog(ByVal sIntegrationType As String, ByVal sDocumentNo As String, ByVal sMessageData As String, ByVal sMessageDataType As String)
        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogCreditCardTerminalTableAdapter
        dr = dt.SysLogCreditCardTerminal.NewRow
        dr.BeginEdit()
        dr.Item("IntegrationType") = sIntegrationType.ToString
        dr.Item("DocumentNo") = sDocumentNo.ToString
        dr.Item("MessageData") = sMessageData.ToString
        dr.Item("MessageDataType") = sMessageDataType.ToString
        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("TrxDate") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")
        dr.Item("TerminalID") = sTerminal
        ' Each new row starts as not synchronised ("N").
        dr.Item("IsSync") = "N"

        dr.EndEdit()
        dt.SysLogCreditCardTerminal.Rows.Add(dr)
        da.Update(dt.SysLogCreditCardTerminal)
    End Sub

    ''' <summary>
    ''' Logs a raw terminal message next to its parsed form in the field-data table.
    ''' </summary>
    Public Sub InsertRevenueTerminalFieldDataLog(ByVal sIntegrationType As String, ByVal sDocumentNo As String, ByVal sMessageData As String, ByVal sMessageDataParse As String)
        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogCreditCardTerminalFieldDataTableAdapter
        dr = dt.SysLogCreditCardTerminalFieldData.NewRow
        dr.BeginEdit()
        dr.Item("IntegrationType") = sIntegrationType.ToString
        dr.Item("DocumentNo") = sDocumentNo.ToString
        dr.Item("MessageData") = sMessageData.ToString
        dr.Item("MessageDataParse") = sMessageDataParse.ToString
        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("TrxDate") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")

        dr.EndEdit()
        dt.SysLogCreditCardTerminalFieldData.Rows.Add(dr)
        da.Update(dt.SysLogCreditCardTerminalFieldData)
    End Sub

    ''' <summary>
    ''' Logs one terminal request as a hex string, with its message and service type, into the same
    ''' table the next method writes.
    ''' </summary>
    Public Sub InsertTouchNGoTerminalLog(ByVal MessageType As String, ByVal sDocumentNo As String, ByVal sMessageData As String, ByVal ServiceType As String)
        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogRMSTNGTerminalTableAdapter
        dr = dt.SysLogRMSTNGTerminal.NewRow
        dr.BeginEdit()
        dr.Item("DocumentNo") = sDocumentNo.ToString
        dr.Item("MessageType") = MessageType.ToString
        dr.Item("RequestHexString") = sMessageData.ToString
        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("RequestTime") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")
        dr.Item("ServiceType") = ServiceType

        dr.EndEdit()
        dt.SysLogRMSTNGTerminal.Rows.Add(dr)
        da.Update(dt.SysLogRMSTNGTerminal)
    End Sub

    ''' <summary>
    ''' Same table as the method above; ServiceType is left unset.
    ''' </summary>
    Public Sub InsertRazerPayLog(ByVal MessageType As String, ByVal sDocumentNo As String, ByVal sMessageData As String)
        Dim dr As DataRow
        Dim dt As New FNBDataSet
        Dim da As New FNBDataSetTableAdapters.SysLogRMSTNGTerminalTableAdapter
        dr = dt.SysLogRMSTNGTerminal.NewRow
        dr.BeginEdit()
        dr.Item("DocumentNo") = sDocumentNo.ToString
        dr.Item("MessageType") = MessageType.ToString
        dr.Item("RequestHexString") = sMessageData.ToString
        dr.Item("Usercode") = frmLogin.sCashier
        dr.Item("RequestTime") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")


        dr.EndEdit()
        dt.SysLogRMSTNGTerminal.Rows.Add(dr)
        da.Update(dt.SysLogRMSTNGTerminal)
    End Sub

    ''' <summary>
    ''' Writes a card API request log row only when its enable setting is "Y"; otherwise the call
    ''' does nothing. The Boolean flag is stored as "Y" or "N".
    ''' </summary>
    Public Sub InsertINCardAPILog(ByVal sDocumentNo As String, ByVal sRequestData As String, ByVal sResponseData As String, ByVal sErrorMessage As String, ByVal sUrl As String, ByVal bIsSetTimeOut As Boolean, ByVal sRequestTimeOut As String)
        If sIsEnableINCardAPILog = "Y" Then
            Dim dr As DataRow
            Dim dt As New FNBDataSet
            Dim da As New FNBDataSetTableAdapters.SysLogINCardAPITableAdapter
            dr = dt.SysLogINCardAPI.NewRow
            dr.BeginEdit()
            dr.Item("DocumentNo") = sDocumentNo.ToString
            dr.Item("RequestData") = sRequestData.ToString
            dr.Item("ResponseData") = sResponseData.ToString
            dr.Item("ErrorMessage") = sErrorMessage.ToString
            dr.Item("RequestUrl") = sUrl.ToString
            If bIsSetTimeOut = True Then
                dr.Item("IsSetTimeOut") = "Y"
            Else
                dr.Item("IsSetTimeOut") = "N"
            End If
            dr.Item("RequestTimeOut") = sRequestTimeOut.ToString
            dr.Item("Usercode") = frmLogin.sCashier
            dr.Item("TrxDate") = Now().ToString("yyyy-MM-dd HH:mm:ss.fff")

            dr.EndEdit()
            dt.SysLogINCardAPI.Rows.Add(dr)
            da.Update(dt.SysLogINCardAPI)
        End If
    End Sub

    ''' <summary>
    ''' The online-order platform's web API requests go to the same request log as the other order
    ''' platforms, with the platform's order ID.
    ''' </summary>
    Public Sub InsertObteriaWebAPIRequestLog(ByVal sRequestBody As String, ByVal sIsSuccess As String, ByVal sRequestResult As String, ByVal sOrderID As String)
        InsertGivadoWebAPIRequestLog(sRequestBody, sIsSuccess, sRequestResult, sOrderID)
    End Sub

    ''' <summary>
    ''' Logs one call to an outside integration API (SysLogIntegrationAPI). A failure to log is
    ''' swallowed, so it never stops the call being logged.
    ''' </summary>
    Public Sub InsertIntegrationAPILog(ByVal sAPIProvider As String, ByVal sDocumentNo As String, ByVal sRequestMethod As String, ByVal sRequestData As String, ByVal sResponseData As String, ByVal sErrorMessage As String, ByVal sUrl As String, ByVal bIsSetTimeOut As Boolean, ByVal sRequestTimeOut As String)
        ' If(x, "") replaces Nothing with an empty string, so every parameter carries a value;
        ' SqlClient treats a parameter whose value is Nothing as not supplied.
        Try
            Using conn As New SqlConnection(frmLogin.ConnectionString)
                Dim cmd As New SqlCommand("Insert Into SysLogIntegrationAPI (APIProvider, DocumentNo, RequestMethod, RequestData, ResponseData, ErrorMessage, RequestUrl, IsSetTimeOut, RequestTimeOut, Usercode, TrxDate) " &
                    "Values (@APIProvider, @DocumentNo, @RequestMethod, @RequestData, @ResponseData, @ErrorMessage, @RequestUrl, @IsSetTimeOut, @RequestTimeOut, @Usercode, @TrxDate)", conn)
                cmd.Parameters.AddWithValue("@APIProvider", If(sAPIProvider, ""))
                cmd.Parameters.AddWithValue("@DocumentNo", If(sDocumentNo, ""))
                cmd.Parameters.AddWithValue("@RequestMethod", If(sRequestMethod, ""))
                cmd.Parameters.AddWithValue("@RequestData", If(sRequestData, ""))
                cmd.Parameters.AddWithValue("@ResponseData", If(sResponseData, ""))
                cmd.Parameters.AddWithValue("@ErrorMessage", If(sErrorMessage, ""))
                cmd.Parameters.AddWithValue("@RequestUrl", If(sUrl, ""))
                cmd.Parameters.AddWithValue("@IsSetTimeOut", If(bIsSetTimeOut, "Y", "N"))
                cmd.Parameters.AddWithValue("@RequestTimeOut", If(sRequestTimeOut, ""))
                cmd.Parameters.AddWithValue("@Usercode", If(frmLogin.sCashier, ""))
                ' TrxDate here is the client clock, unlike the GETDATE() used by
                ' InsertUserActivityLog.
                cmd.Parameters.AddWithValue("@TrxDate", Date.Now)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the warning dialog modally with the transaction ID, summary and detail; unlike
    ''' CatchError nothing is logged.
    ''' </summary>
    Public Sub CatchWarning(ByVal iTranID As Integer, ByVal sSummary As String, ByVal sDetail As String)
        With frmWarningDialog
            .sErrorID = iTranID.ToString
            .lblTransactionID.Text = "Transaction ID :" + iTranID.ToString
            .lblSummary.Text = sSummary
            .txtErrorDetail.Text = sDetail
            ShowDialogWithSplash(frmMain, frmWarningDialog)
        End With
    End Sub

    ''' <summary>
    ''' Finds the active system user whose POS password matches and returns their code, or "" after
    ''' a dialog when none or several match. sConnectionString Nothing means the login database. How
    ''' the password is compared depends on the complexity setting.
    ''' </summary>
    Public Function GetUserCode(ByVal sFNBPassword As String, Optional ByVal sConnectionString As String = Nothing) As String
        ' Complexity mode: every active system user's password is decrypted by the database
        ' function and compared here on the client.
        If DefaultSetting.sIsEnforcePasswordComplexityForPOSUser = "Y" Then
            Dim sSql As String
            sSql = "select Code,dbo.fn_DesEncriptar(FNBPassword) as FNBPasswordUser from AcPersonal Where Active = 'Y' AND IsSystemUser ='Y'"
            Dim da As New SqlDataAdapter(sSql, If(sConnectionString, frmLogin.ConnectionString))
            Dim dt As New DataTable
            Try
                da.Fill(dt)
                da.Dispose()
                Dim iCount As Integer = 0
                Dim sUserCode As String = String.Empty
                For Each row As DataRow In dt.Rows
                    ' A match is counted per row, so two users with the same password give iCount
                    ' 2 and the duplicate message rather than a login.
                    If row("FNBPasswordUser") = sFNBPassword Then
                        iCount += 1
                        sUserCode = row("Code")
                    End If
                Next
                If iCount = 0 Then
                    ShowWaitDialog("Invalid Password.", True)
                    Return ""
                ElseIf iCount > 1 Then
                    ShowWaitDialog("Duplicate Password Found. Please Reset your Password.", True)
                    Return ""
                ElseIf iCount = 1 Then
                    Return sUserCode
                End If
            Catch ex As Exception
                CatchError(50076, "Error Verify Password.Process Abort.", ex.Message)
                Return ""
            End Try
        Else
            Dim sSql As String
            ' Plain mode: the supplied password is encrypted by the database function and compared
            ' with the stored value inside the query, so only matching rows come back.
            sSql = "select Code from AcPersonal Where Active = 'Y' AND IsSystemUser ='Y' AND FNBPassword = (Select dbo.Fn_Encriptar(@FNBPassword) as FNBPassword)"
            Dim da As New SqlDataAdapter(sSql, If(sConnectionString, frmLogin.ConnectionString))
            da.SelectCommand.Parameters.Add("@FNBPassword", SqlDbType.VarChar).Value = If(sFNBPassword, String.Empty)
            Dim dt As New DataTable
            Try
                da.Fill(dt)
                da.Dispose()
                If dt.Rows.Count = 0 Then

                    ShowWaitDialog("Invalid Password.", True)
                    Return ""
                ElseIf dt.Rows.Count > 1 Then
                    ShowWaitDialog("Duplicate Password Found. Please Reset your Password.", True)
                    Return ""
                ElseIf dt.Rows.Count = 1 Then
                    Return dt.Rows(0)("Code").ToString()
                Else
                    Return ""
                End If
            Catch ex As Exception
                CatchError(50076, "Error Verify Password.Process Abort.", ex.Message)
                Return ""
            End Try
        End If

    End Function

    ''' <summary>
    ''' An empty text returns "" silently; non-numeric text shows a dialog and also returns "";
    ''' otherwise the text is returned unchanged.
    ''' </summary>
    Public Function CheckIsNumeric(ByVal sText As String) As String
        If sText = "" Then
            Return ""
        ElseIf Not IsNumeric(sText) Then
            ShowWaitDialog("Invalid Number, Please key in again.", True)
            Return ""
        Else
            Return sText
        End If
    End Function
#Region "Keyin"

    ''' <summary>
    ''' Opens the on-screen keyboard for whatever control had focus and, on OK, copies the typed
    ''' text into it and sends Enter. Only the listed editor types receive text; other controls are
    ''' left as they were.
    ''' </summary>
    Public Sub ShowKeyboard(ByVal sInputText As String, Optional ByVal bPassChar As Boolean = False)
        Dim ctrlCurrent As Control
        Try
            ' The focused control is captured before the keyboard opens, because the modal
            ' keyboard then becomes the active form.
            ctrlCurrent = Form.ActiveForm.ActiveControl
        Catch ex As Exception
            CatchError(50085, "Error Getting Focus Control. Keyboard Showing Error.", ex.Message)
            Exit Sub
        End Try

        frmKeyboard.lblInput.Text = sInputText
        If bPassChar Then
            frmKeyboard.txtInput.Properties.PasswordChar = "*"
        Else
            ' A null character turns password masking off, so a masked entry from an earlier call
            ' does not carry over.
            frmKeyboard.txtInput.Properties.PasswordChar = vbNullChar
        End If

        frmKeyboard.ShowDialog()

        If frmKeyboard.DialogResult = DialogResult.OK Then
            Try
                ' The type is matched by its full name string, so subclasses of these editors do
                ' not match.
                If ctrlCurrent.GetType().ToString = "DevExpress.XtraEditors.TextEdit" Or
                ctrlCurrent.GetType().ToString = "DevExpress.XtraEditors.ComboBoxEdit" Or
                ctrlCurrent.GetType().ToString = "DevExpress.XtraEditors.TextBoxMaskBox" Or
                    ctrlCurrent.GetType().ToString() = "System.Windows.Forms.TextBox" Or
                ctrlCurrent.GetType().ToString = "System.Windows.Forms.ComboBox" Or
                ctrlCurrent.GetType().ToString = "System.Windows.Forms.DataGridView" Then
                    ctrlCurrent.Text = frmKeyboard.txtInput.Text
                    ' Enter is sent after the text is set so the control's own Enter handling runs
                    ' on the new value.
                    SendKeys.Send("{Enter}")
                End If
            Catch ex As Exception
                CatchError(50086, "Error Setting Text for Keyboard.", ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Opens the keyboard and returns the typed text on OK; on cancel or error it returns
    ''' strOriValue, "" when omitted.
    ''' </summary>
    Public Function ShowKeyboardReturnValue(ByVal sInputText As String, ByVal bPassChar As Boolean, Optional ByVal strOriValue As String = "") As String
        Try
            frmKeyboard.lblInput.Text = sInputText
            If bPassChar Then
                frmKeyboard.txtInput.Properties.PasswordChar = "*"
            Else
                frmKeyboard.txtInput.Properties.PasswordChar = vbNullChar
            End If

            Call frmKeyboard.ShowDialog()

            If frmKeyboard.DialogResult = DialogResult.OK Then
                Return frmKeyboard.txtInput.Text
            Else
                Return strOriValue
            End If
        Catch ex As Exception
            CatchError(50086, "Error Setting Text for Keyboard.", ex.Message)
            Return strOriValue
        End Try
    End Function



    ''' <summary>
    ''' Numeric-pad version of ShowKeyboard for text boxes: the focused control is captured first
    ''' and, on OK, receives the typed digits followed by Enter.
    ''' </summary>
    Public Sub ShowNumPad()
        Dim ctrlCurrent As Control
        ctrlCurrent = Form.ActiveForm.ActiveControl
        frmNumPad.ShowDialog()
        frmNumPad.Text = "Numeric Pad"
        If frmNumPad.DialogResult = DialogResult.OK Then
            If ctrlCurrent.GetType().ToString = "System.Windows.Forms.TextBox" Or ctrlCurrent.GetType().ToString = "DevExpress.XtraEditors.TextEdit" Or ctrlCurrent.GetType().ToString = "DevExpress.XtraEditors.TextBoxMaskBox" Then
                ctrlCurrent.Text = frmNumPad.txtInput.Text
                ctrlCurrent.Focus()
                SendKeys.Send("{Enter}")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the number typed on the shared numeric pad, 0 for empty input. A cancelled pad
    ''' reaches the end without a Return, giving Integer's default 0.
    ''' </summary>
    Public Function InputNumber() As Integer

        frmNumPad.ShowDialog()
        frmNumPad.Text = "Numeric Pad"
        If frmNumPad.DialogResult = DialogResult.OK Then
            ' Non-empty text is converted to Integer implicitly, so non-numeric text throws to the
            ' caller.
            Return If(frmNumPad.txtInput.Text = String.Empty, 0, frmNumPad.txtInput.Text)
        Else

        End If
    End Function
    ''' <summary>
    ''' Uses a new pad instance per call, pre-filled with Total through FInitialAmount; empty input
    ''' or a cancelled pad gives 0.
    ''' </summary>
    Public Function InputAmount(ByVal Total As Decimal) As Decimal
        Dim f As New frmNumPad
        f.Text = "Numeric Pad"
        f.FInitialAmount = Total
        f.ShowDialog()
        If f.DialogResult = DialogResult.OK Then
            Return If(f.txtInput.Text = String.Empty, 0, f.txtInput.Text)
        Else

        End If
    End Function
    ''' <summary>
    ''' Same as ShowNumPad with the caption "Pax", accepting only plain and DevExpress text boxes.
    ''' </summary>
    Public Sub ShowPax()
        Dim ctrlCurrent As Control
        ctrlCurrent = Form.ActiveForm.ActiveControl
        frmNumPad.Text = "Pax"
        frmNumPad.ShowDialog()
        If frmNumPad.DialogResult = DialogResult.OK Then
            If ctrlCurrent.GetType().ToString = "System.Windows.Forms.TextBox" Or ctrlCurrent.GetType().ToString = "DevExpress.XtraEditors.TextEdit" Then
                ctrlCurrent.Text = frmNumPad.txtInput.Text
                ctrlCurrent.Focus()
                SendKeys.Send("{Enter}")
            End If
        End If
    End Sub
#End Region

#Region "Advance Checking"
    'Get Last Key from the ?Table
    Public Function GetLastKey(ByVal sTable As String, ByVal sField As String) As String
        ' Returns the first value of the field after a descending sort, so the order follows the
        ' column's SQL type (text sorts "9" above "10"). On failure or an empty table it reports
        ' the error, opens the setup wizard and returns "".
        Try
            Dim sSql As String
            sSql = "select top 1 " + sField + " from " + sTable + " Order by " + sField + " Desc "
            Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
            Dim dt As New DataTable
            da.Fill(dt)
            da.Dispose()

            Return dt.Rows(0)(sField).ToString()
        Catch ex As Exception
            CatchError(50077, "Error Get Last Key Value. For Table " + sTable + " and Field " + sField, ex.Message)
            ShowDialogWithSplash(frmMain, frmSetupWizard)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Mirror of GetLastKey with an ascending sort; same failure handling.
    ''' </summary>
    Public Function GetFirstKey(ByVal sTable As String, ByVal sField As String) As String
        Try
            Dim sSql As String
            sSql = "select top 1 " + sField + " from " + sTable + " Order by " + sField + " Asc "
            Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
            Dim dt As New DataTable
            da.Fill(dt)
            da.Dispose()

            Return dt.Rows(0)(sField).ToString()
        Catch ex As Exception
            CatchError(50077, "Error Get First Key Value. For Table " + sTable + " and Field " + sField, ex.Message)
            ShowDialogWithSplash(frmMain, frmSetupWizard)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Counts rows whose field equals the value; when any exist it shows an "already exists" dialog
    ''' and returns True.
    ''' </summary>
    Public Function stIsCodeExist(ByVal sTable As String, ByVal sField As String, ByVal sValue As String) As Boolean
        Dim sSql As String
        sSql = "Select Count(" + sField + ") as iCount From " + sTable + " where " + sField + " = + " + stQuotedStr(sValue)
        Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        If CInt(dt.Rows(0)("iCount").ToString) > 0 Then
            ShowWaitDialog(sField + " Already Exists, Please Change the " + sField, True)
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Same check and message as stIsCodeExist.
    ''' </summary>
    Public Function stIsMemberNoExist(ByVal sTable As String, ByVal sField As String, ByVal sValue As String) As Boolean
        Dim sSql As String
        sSql = "Select Count(" + sField + ") as iCount From " + sTable + " where " + sField + " = + " + stQuotedStr(sValue)
        Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        If CInt(dt.Rows(0)("iCount").ToString) > 0 Then
            ShowWaitDialog(sField + " Already Exists, Please Change the " + sField, True)
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Counts rows of an in-memory table matching a DataTable filter expression, without touching
    ''' the database.
    ''' </summary>
    Public Function stDataSetExist(ByVal dtTable As DataTable, ByVal scondition As String) As Integer
        Dim dr() As DataRow = dtTable.Select(scondition)
        Return dr.Length
    End Function

    ''' <summary>
    ''' <para>Funtion for duplicate check</para>
    ''' </summary>
    ''' <param name="sTable">Table Name</param>
    ''' <param name="sField">Field Name</param>
    ''' <param name="sValue">Primary Key Field</param>
    ''' <returns></returns>
    ''' <remarks>True = Alread exist, False = Not exist</remarks>
    Public Function stIsCodeValid(ByVal sTable As String, ByVal sField As String, ByVal sValue As String) As Boolean

        ' Same count as stIsCodeExist without any dialog, so it can run during scanning.
        Dim sSql As String
        sSql = "Select Count(" + sField + ") as iCount From " + sTable + " where " + sField + " = + " + stQuotedStr(sValue)
        Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()

        If CInt(dt.Rows(0)("iCount").ToString) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Funtion for delete checking
    ''' </summary>
    ''' <param name="sTable">Table Name</param>
    ''' <param name="sField">Field Name</param>
    ''' <param name="sValue">Primary Key Field</param>
    ''' <returns></returns>
    ''' <remarks>True = transaction exist, False = no transaction found</remarks>
    Public Function stCanDelete(ByVal sTable As String, ByVal sField As String, ByVal sValue As String) As Boolean
        ' True, with a dialog naming the value, when the field has any matching row in the given
        ' table, meaning the record is still referenced.
        Dim sSql As String
        sSql = "Select Count(" + sField + ") as iCount From " + sTable + " where " + sField + " = + " + stQuotedStr(sValue)
        Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        If CInt(dt.Rows(0)("iCount").ToString) > 0 Then
            ShowWaitDialog(sValue + " Already have Transaction,Cannot Delete Record", True)
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Funtion for checking count of a table
    ''' </summary>
    ''' <param name="sTable">Table Name</param>
    ''' <param name="sField">Field Name</param>
    ''' <returns></returns>
    ''' <remarks>return record count of a table</remarks>
    Public Function stTranCount(ByVal sTable As String, ByVal sField As String) As Integer
        ' COUNT(field) counts only non-null values of that field, so a nullable field can give
        ' less than the row count.
        Dim sSql As String
        sSql = "Select Count(" + sField + ") as iCount From " + sTable
        Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        Return CInt(dt.Rows(0)("iCount").ToString)
    End Function

    ''' <summary>
    ''' Funtion for round cent value eg: 1.01 -> 1.00 , 1.03 -> 1.05
    ''' </summary>
    ''' <param name="sValue">String</param>
    ''' <returns></returns>
    ''' <remarks>1.01 -> 1.00 , 1.03 -> 1.05</remarks>
    Public Function stRoundCent(ByVal sValue As String) As Double
        ' Rounds to the nearest 5 cents by the last digit of the text: 1.03 and 1.04 become 1.05;
        ' 1.05 to 1.07 round to one decimal then lose 0.05, so 1.07 gives 1.10 − 0.05 = 1.05; 1,
        ' 2, 8, 9 and 0 round to one decimal, so 1.02 gives 1.0 and 1.08 gives 1.1. Negatives are
        ' rounded as positive and the sign restored.
        Dim iCentValue As Integer
        Dim dTotalValue As Double
        Dim bNegative As Boolean
        dTotalValue = CDbl(sValue)
        If dTotalValue < 0 Then
            bNegative = True
            dTotalValue = dTotalValue * -1
        Else
            bNegative = False
        End If

        ' Only the final character is read, so the input must be text with exactly two decimals;
        ' "1.1" would be read as a last digit of 1.
        iCentValue = CInt(sValue(sValue.Length - 1).ToString)
        If iCentValue > 0 And iCentValue <= 2 Then
            If bNegative Then
                Return stRound(dTotalValue, 1) * -1
            Else
                Return stRound(dTotalValue, 1)
            End If


        ElseIf iCentValue >= 3 And iCentValue <= 4 Then
            If bNegative Then
                Return (stRound(dTotalValue, 1) + 0.05) * -1
            Else
                Return stRound(dTotalValue, 1) + 0.05
            End If

        ElseIf iCentValue >= 5 And iCentValue <= 7 Then
            If bNegative Then
                Return (stRound(dTotalValue, 1) - 0.05) * -1
            Else
                Return stRound(dTotalValue, 1) - 0.05
            End If

        Else
            If bNegative Then
                Return stRound(dTotalValue, 1) * -1
            Else
                Return stRound(dTotalValue, 1)
            End If

        End If
    End Function

    ''' <summary>
    ''' For each printer that has unprinted lines of the document, runs the kitchen procedure for
    ''' that printer and prints the result to its printer name, one ticket per unit when sPrintByQty
    ''' is "Y". Every line of the document is then marked printed.
    ''' </summary>
    Public Sub PrintMulti(ByVal sDocNo As String)
        Dim sSql As String
        ' DISTINCT gives one row per printer name, so a printer receives one ticket run per call
        ' however many lines it has.
        sSql = "select Distinct(printerName),b.Printer,a.Code from AcMultiPrinter a,AcCsd b Where a.Code = b.Printer and b.IsPrint = 'N' and b.DocumentNo =" + stQuotedStr(sDocNo) + " order by a.Code"
        Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        For Each row As DataRow In dt.Rows
            If sPrintByQty = "Y" Then
                ' The command text has no space between the procedure name and the quoted number;
                ' GenerateReport relies on that to name the report after the document.
                GenerateKitchenByQty("Exec pfRpPosKitchen" + stQuotedStr(sDocNo) + " , " + row("Printer").ToString, "Kitchen", "Kitchen.mrt", 2, row("Printername").ToString) 'By Qty
            Else
                GenerateReport("Exec pfRpPosKitchen" + stQuotedStr(sDocNo) + " , " + row("Printer").ToString, "Kitchen", "Kitchen.mrt", 2, row("Printername").ToString)
            End If

        Next

        ' Runs after the loop whatever happened to each print, since the report routines handle
        ' their own errors.
        ExecSQL("Update AcCSD Set isPrint = 'Y' Where DocumentNo = " + stQuotedStr(sDocNo))
    End Sub

    ''' <summary>
    ''' Writes Config.xml in the current working folder as a Setting element with one child per
    ''' argument, storing each value exactly as passed.
    ''' </summary>
    Public Sub CreateConfigXML(ByVal sHost As String, ByVal sDBName As String, ByVal sUserId As String, ByVal sPassword As String, ByVal sConnString As String, ByVal sTerminal As String)
        Dim xmlWriter As New XmlTextWriter("Config.xml", Encoding.UTF8)
        xmlWriter.Formatting = Formatting.Indented
        xmlWriter.Indentation = 4

        xmlWriter.WriteStartDocument(True)
        xmlWriter.WriteStartElement("Setting")

        xmlWriter.WriteStartElement("Host")
        xmlWriter.WriteString(sHost)
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("Database")
        xmlWriter.WriteString(sDBName)
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("UserId")
        xmlWriter.WriteString(sUserId)
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("Password")
        xmlWriter.WriteString(sPassword)
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("ConnString")
        xmlWriter.WriteString(sConnString)
        xmlWriter.WriteEndElement()

        xmlWriter.WriteStartElement("Terminal")
        xmlWriter.WriteString(sTerminal)
        xmlWriter.WriteEndElement()

        xmlWriter.WriteEndElement()
        xmlWriter.WriteEndDocument()
        xmlWriter.Close()
    End Sub
    Public Function ReadXml(ByVal sFileName As String, ByVal sElement As String) As String
        Dim oText As XmlTextReader

        oText = New XmlTextReader(sFileName)
        Try
            oText.Read()

            ' Loop over each node in the document
            While Not oText.EOF
                ' Get the current node's value of the sElement parameter
                oText.Read()
                If Not oText.IsStartElement() Then
                    Exit While
                End If
                Dim attributeValue As Object = oText.GetAttribute(sElement)
                oText.Read()

                ' Display the value
                MsgBox(attributeValue)
                MsgBox(oText.Name)
                MsgBox(oText.Value)
            End While

            ' Catch and display any exceptions
        Catch ex As Exception
            MsgBox(ex.Message)
            Return ""
        Finally
            ' The reader is closed on every path, including the return from the Catch.
            oText.Close()
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Returns the whole file as text, or "" after reporting error 50088 when it cannot be read.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String) As String
        Dim strContents As String = String.Empty
        Try
            Dim objReader As StreamReader = New StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
        Catch ex As Exception
            CatchError(50088, "Error Reading Text File", ex.Message)
        End Try

        Return strContents
    End Function
    ''' <summary>
    ''' Overwrites the file with the text and returns True; on failure it reports error 50089 and
    ''' returns False.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String,
    ByVal FullPath As String,
    Optional ByVal ErrInfo As String = "") As Boolean
        Dim bAns As Boolean = False
        Dim objReader As StreamWriter
        Try
            objReader = New StreamWriter(FullPath)
            objReader.Write(strData)
            objReader.Close()
            bAns = True
        Catch ex As Exception
            CatchError(50089, "Error Saving to Text File", ex.Message)
        End Try
        Return bAns
    End Function
#End Region

#Region "Crystal Report"
    ''' <summary>
    ''' Rounds halves away from zero: 2.5 gives 3 and 1.25 to one digit gives 1.3, where
    ''' Math.Round's default would give 2 and 1.2.
    ''' </summary>
    Public Function stRound(ByVal nValue As Decimal, ByVal nDigits As Integer) As Decimal
        Return Math.Round(nValue, nDigits, MidpointRounding.AwayFromZero)
    End Function
    ''' <summary>
    ''' Get gloabl Data
    ''' </summary>
    ''' <param name="SqlStr">Sql string</param>
    ''' <returns>Sql datatable</returns>
    ''' <remarks></remarks>
    Public Function QueryTerminalDatatableResult(ByVal sConnectionString As String, ByVal SqlStr As String) As DataTable
        ' Fills a table from the given connection string with no error handling, so exceptions
        ' reach the caller.
        Dim da As New SqlDataAdapter(SqlStr, sConnectionString)
        Dim dt As New DataTable
        dt.Clear()
        da.Fill(dt)
        da.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' Fills a table named sDataTableName from the SQL, adds SysCompanyProfile, loads the .mrt from
    ''' the Report folder, picks a printer, renders, then previews, designs or prints by PrintType.
    ''' Any failure is reported as 50072 and the wait dialog closed.
    ''' </summary>
    Public Sub GenerateReport(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer, ByVal sPrinterName As String)


        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(SqlStr, frmLogin.ConnectionString)
        Dim Report As New StiReport
        Dim pd As New PrintDocument
        Try
            ds.Clear()
            da.Fill(ds, sDataTableName)
            da.Dispose()

            Report.Load(Application.StartupPath + "\Report\" + sReportName)

            Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da2.Fill(ds, "SysCompanyProfile")
            da2.Dispose()
            Report.RegData(ds)

            ' Printer order: the name passed in, trimmed; else the printer saved in the report;
            ' else the system default from a new PrintDocument.
            If sPrinterName <> "" Then
                Report.PrinterSettings.PrinterName = Trim(sPrinterName)
            Else
                If String.IsNullOrEmpty(Report.PrinterSettings.PrinterName) Then
                    Report.PrinterSettings.PrinterName = pd.PrinterSettings.PrinterName
                Else
                    Report.PrinterSettings.PrinterName = Report.PrinterSettings.PrinterName
                End If
            End If


            ' An empty separator array splits on whitespace, so "Exec pfRpPosKitchen'D1' , P1"
            ' gives "pfRpPosKitchen'D1'" as the second word; SQL with a single word makes args(1)
            ' throw into the Catch.
            Dim args As String() = SqlStr.Split(New Char() {})

            'Rename the Report Name
            If args(1).Contains("pfRpPosKitchen") Then
                ' Splitting "pfRpPosKitchen'D1'" on quotes gives "pfRpPosKitchen", "D1" and "", so
                ' the report is named after the document number D1.
                Dim SplitReportName As String() = args(1).Split("'")
                Report.ReportName = SplitReportName(1)
            End If


            ' Rendering happens before the wait dialog appears, and each PrintType closes the
            ' dialog before its output step.
            Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False)

            Select Case PrintType
                Case 0
                    CloseWaitDialog(frmDialog)
                    Report.Show()
                Case 1
                    CloseWaitDialog(frmDialog)
                    Report.Design()
                Case 2
                    CloseWaitDialog(frmDialog)
                    Report.Print(False, 1)
                    ' When sIsScanPrintCut is "Y", the default raw printer feeds and cuts after
                    ' the print.
                    If sIsScanPrintCut = "Y" Then
                        RawPrinter.FeedPaper()
                        RawPrinter.CutPaper()
                    End If
            End Select
        Catch ex As Exception
            CatchError(50072, "Error Generating Report.", ex.Message)
            CloseWaitDialog(frmDialog)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Same flow as GenerateReport, but the report data comes from the given connection string
    ''' while the company profile still comes from the login database.
    ''' </summary>
    Public Sub GenerateTerminalReport(ByVal sConnectionString As String, ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer, ByVal sPrinterName As String)
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(SqlStr, sConnectionString)
        Dim Report As New StiReport
        Dim pd As New PrintDocument

        Try
            ds.Clear()
            da.Fill(ds, sDataTableName)
            da.Dispose()

            Report.Load(Application.StartupPath + "\Report\" + sReportName)

            Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da2.Fill(ds, "SysCompanyProfile")
            da2.Dispose()
            Report.RegData(ds)

            If sPrinterName <> "" Then
                Report.PrinterSettings.PrinterName = Trim(sPrinterName)
            Else
                If String.IsNullOrEmpty(Report.PrinterSettings.PrinterName) Then
                    Report.PrinterSettings.PrinterName = pd.PrinterSettings.PrinterName
                Else
                    Report.PrinterSettings.PrinterName = Report.PrinterSettings.PrinterName
                End If
            End If

            Dim args As String() = SqlStr.Split(New Char() {})

            'Rename the Report Name
            If args(1).Contains("pfRpPosKitchen") Then
                Dim SplitReportName As String() = args(1).Split("'")
                Report.ReportName = SplitReportName(1)
            End If

            Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False)

            Select Case PrintType
                Case 0
                    CloseWaitDialog(frmDialog)
                    Report.Show()
                Case 1
                    CloseWaitDialog(frmDialog)
                    Report.Design()
                Case 2
                    CloseWaitDialog(frmDialog)
                    Report.Print(False, 1)
                    If sIsScanPrintCut = "Y" Then
                        RawPrinter.FeedPaper()
                        RawPrinter.CutPaper()
                    End If
            End Select
        Catch ex As Exception
            CatchError(50072, "Error Generating Report.", ex.Message)
            CloseWaitDialog(frmDialog)

        Finally
            ' The DataSet is disposed in Finally, after every path.
            ds.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' GenerateReport for dot-matrix output: PrintType 2 prints in the printer's text mode, then
    ''' feeds and cuts on the same named printer without checking sIsScanPrintCut.
    ''' </summary>
    Public Sub GenerateReportDotmatrix(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer, ByVal sPrinterName As String)
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(SqlStr, frmLogin.ConnectionString)
        Dim Report As New StiReport
        Dim pd As New PrintDocument
        Try
            ds.Clear()
            da.Fill(ds, sDataTableName)
            da.Dispose()

            Report.Load(Application.StartupPath + "\Report\" + sReportName)

            Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da2.Fill(ds, "SysCompanyProfile")
            da2.Dispose()
            Report.RegData(ds)

            If sPrinterName <> "" Then
                Report.PrinterSettings.PrinterName = Trim(sPrinterName)
            Else
                If String.IsNullOrEmpty(Report.PrinterSettings.PrinterName) Then
                    Report.PrinterSettings.PrinterName = pd.PrinterSettings.PrinterName
                Else
                    Report.PrinterSettings.PrinterName = Report.PrinterSettings.PrinterName
                End If
            End If


            Dim args As String() = SqlStr.Split(New Char() {})

            'Rename the Report Name
            If args(1).Contains("pfRpPosKitchen") Then
                Dim SplitReportName As String() = args(1).Split("'")
                Report.ReportName = SplitReportName(1)
            End If


            Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False)

            Select Case PrintType
                Case 0
                    CloseWaitDialog(frmDialog)
                    Report.Show()
                Case 1
                    CloseWaitDialog(frmDialog)
                    Report.Design()
                Case 2
                    CloseWaitDialog(frmDialog)
                    Report.PrintToDotMatrixPrinter()
                    RawPrinter.FeedPaperByPrinter(Report.PrinterSettings.PrinterName)
                    RawPrinter.CutPaperByPrinter(Report.PrinterSettings.PrinterName)

            End Select

        Catch ex As Exception
            CatchError(50072, "Error Generating Report.", ex.Message)
            CloseWaitDialog(frmDialog)
        End Try
    End Sub

    ''' <summary>
    ''' Reprints a kitchen ticket to a given printer: first marks every line of the document
    ''' unprinted, then prints straight away without preview, wait dialog or print-type choice.
    ''' </summary>
    Public Sub GenerateDivertReport(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal DocNo As String, ByVal sPrinterName As String)
        ' The update is sent through OpenSql, which fills an empty table and discards it; only the
        ' side effect on ACCSD matters.
        OpenSql("update ACCSD set ISPrint='N' Where DocumentNo =" + stQuotedStr(DocNo))
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(SqlStr, frmLogin.ConnectionString)
        Dim Report As New StiReport
        Dim pd As New PrintDocument

        Try
            ds.Clear()
            da.Fill(ds, sDataTableName)
            da.Dispose()


            Report.Load(Application.StartupPath + "\Report\" + sReportName)

            Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da2.Fill(ds, "SysCompanyProfile")
            da2.Dispose()
            Report.RegData(ds)

            'Rename the Report Name
            If Not (SqlStr.IndexOf("'") = -1) Then
                ' The report takes the text between the first two quotes in the SQL, so "Exec P
                ' 'D1'" names it "D1".
                Dim SplitReportName As String() = SqlStr.Split("'")
                Report.ReportName = SplitReportName(1)
            End If

            ' An empty printer name falls back to the system default printer; the printer saved in
            ' the report is not consulted.
            If String.IsNullOrEmpty(sPrinterName) Then
                Report.PrinterSettings.PrinterName = pd.PrinterSettings.PrinterName
            Else

                Report.PrinterSettings.PrinterName = sPrinterName
            End If

            Report.Render(False)
            Report.Print(False, 1)
        Catch ex As Exception

            CatchError(50072, "Error Generating Report.", ex.Message)
            CloseWaitDialog(frmDialog)
        End Try


    End Sub

    ''' <summary>
    ''' Like GenerateReport but the report comes from a compiled report assembly in the Report
    ''' folder instead of an .mrt file, and the report is not renamed.
    ''' </summary>
    Public Sub GenerateReportDLL(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer, ByVal sPrinterName As String)
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(SqlStr, frmLogin.ConnectionString)
        Dim Report As New StiReport
        Dim pd As New PrintDocument
        Try
            ds.Clear()
            da.Fill(ds, sDataTableName)
            da.Dispose()

            Report = StiReport.GetReportFromAssembly(Application.StartupPath + "\Report\" + sReportName)

            Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da2.Fill(ds, "SysCompanyProfile")
            da2.Dispose()
            Report.RegData(ds)
            If sPrinterName <> "" Then
                Report.PrinterSettings.PrinterName = sPrinterName
            Else
                ' With no printer given and sReceiptPromptMultiRep set to "Y", the printer stored
                ' in the compiled report is kept.
                If sReceiptPromptMultiRep <> "Y" Then
                    Report.PrinterSettings.PrinterName = pd.PrinterSettings.PrinterName
                End If
            End If


            Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False)

            Select Case PrintType
                Case 0
                    Report.Show()
                    CloseWaitDialog(frmDialog)
                Case 1
                    CloseWaitDialog(frmDialog)
                    Report.Design()
                Case 2
                    Report.Print(False, 1)
                    CloseWaitDialog(frmDialog)
            End Select
        Catch ex As Exception
            CatchError(50072, "Error Generating Report.", ex.Message)
            CloseWaitDialog(frmDialog)


        End Try

    End Sub

    Private Sub SaveNewToDatabase(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Returns True when the discount percentage is above what the cashier may give and no other
    ''' user authorises it. The cashier's MaxDiscPercD, null treated as 0, is checked first; on YES
    ''' another user's password is checked the same way. Cashier max 10, discount 15, supervisor max
    ''' 20: returns False, allowed.
    ''' </summary>
    Public Function ExceedMaxDiscount(ByVal fDiscount As Double) As Boolean
        Dim dtCheck As DataTable
        dtCheck = OpenSql("Select IsNull(MaxDiscPercD,0) as MaxDiscPercD from acPersonal where Code =" + stQuotedStr(frmLogin.sCashier))
        Using dtCheck
            Dim fMaxDisc As Double = CDbl(dtCheck.Rows(0)("MaxDiscPercD"))
            If fDiscount > fMaxDisc Then
                If ShowConfirmDialog("You Access Level Only Allow Maximum " + fMaxDisc.ToString + "% of Discount.Press YES to Login with Other User Access.") = Windows.Forms.DialogResult.Yes Then
                    If frmPassword.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        ' GetUserCode returns "" for a wrong or duplicate password, so the lookup
                        ' finds no row and the discount counts as exceeded.
                        dtCheck = OpenSql("Select IsNull(MaxDiscPercD,0) as MaxDiscPercD from acPersonal where Code =" + stQuotedStr(GetUserCode(frmPassword.txtPassword.Text)))
                        If dtCheck.Rows.Count = 0 Then
                            Return True
                        Else
                            fMaxDisc = CDbl(dtCheck.Rows(0)("MaxDiscPercD"))
                            If fDiscount > fMaxDisc Then
                                ShowWaitDialog("You Access Level Only Allow Maximum " + fMaxDisc.ToString + "% of Discount", True)
                                Return True
                            Else
                                Return False
                            End If
                        End If
                    Else
                        Return True
                    End If
                Else
                    Return True
                End If
            End If
        End Using
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Copies every AcPersonal user not yet in AcSM into it with commission 0 and IsNew 'Y'; the
    ''' NOT IN filter means repeated calls add nothing new.
    ''' </summary>
    Public Sub InsertUserToSM()
        'In sm
        ExecSQL("Insert Into AcSM (Code,Name,Commission,CreateBy,CreateDate,Editby,EditDate,IsNew)Select Code,Name,0,CreateBy,CreateDate,EditBy,EditDate,'Y' from AcPersonal Where Code not in (Select Code from AcSM)")

    End Sub

    ''' <summary>
    ''' True, with a dialog, when another terminal holds the document in AcCSM.TerminalHold;
    ''' otherwise this terminal writes its own name there, so an empty hold or its own hold is
    ''' claimed. The document must exist, since Rows(0) is read directly.
    ''' </summary>
    Public Function IsTrxHoldByOther(ByVal sDocNo As String) As Boolean
        Dim dt As DataTable
        Dim bRes As Boolean
        bRes = False
        dt = OpenSql("Select TerminalHold From AcCSM Where DocumentNo = " + stQuotedStr(sDocNo))
        If dt.Rows(0)("TerminalHold").ToString <> "" And dt.Rows(0)("TerminalHold").ToString <> sTerminal Then
            ShowWaitDialog("Transaction/Table On Hold By Terminal << " + dt.Rows(0)("TerminalHold").ToString + " >>", True)
            bRes = True
        Else
            ' The hold is written in a separate statement after the read.
            ExecSQL("Update AcCSM Set TerminalHold=" + stQuotedStr(sTerminal) + " Where DocumentNo= " + stQuotedStr(sDocNo))
        End If
        Return bRes
    End Function

    ''' <summary>
    ''' Same hold check and claim as IsTrxHoldByOther, applied to a table identified by section and
    ''' code in AcPosTable.
    ''' </summary>
    Public Function IsTableHoldByOther(ByVal sSection As String, ByVal sTable As String) As Boolean
        Dim dt As DataTable
        Dim bRes As Boolean
        bRes = False
        dt = OpenSql("Select TerminalHold From AcPosTable Where Section = " + stQuotedStr(sSection) + " And Code = " + stQuotedStr(sTable))
        If dt.Rows(0)("TerminalHold").ToString <> "" And dt.Rows(0)("TerminalHold").ToString <> sTerminal Then

            ShowWaitDialog("Transaction/Table Lock By Terminal    << " + dt.Rows(0)("TerminalHold").ToString + " >>", True)
            bRes = True
        Else
            ExecSQL("Update AcPosTable Set TerminalHold=" + stQuotedStr(sTerminal) + " Where Section = " + stQuotedStr(sSection) + " And Code = " + stQuotedStr(sTable))
        End If
        Return bRes
    End Function

    ''' <summary>
    ''' The no-prompt half of CheckUserAccess: the same rules, including the reversed meaning for ID
    ''' 10250, with False where CheckUserAccess would ask for a password.
    ''' </summary>
    Public Function CheckOnlyUserAccess(ByVal TranId As String) As Boolean
        Dim dr, drAccess As DataRow()
        dr = frmMain.dtSysModule.Select("TranID=" + TranId)
        drAccess = frmMain.dtUserAccess.Select("TranID = " + TranId)
        If TranId = 10250 Then
            If dr(0)("TranCode") = "Allow F5 Change Qty" Then
                For Each r As DataRow In drAccess
                    Return True
                Next
            Else
                If drAccess.Length > 0 Then
                    Return False
                Else
                    Return True
                End If
            End If

        Else
            For Each r As DataRow In drAccess
                Return True
            Next
        End If

        Return False
    End Function




    ''' <summary>
    ''' Starts the program at sPath on a new thread and returns True at once, before the program has
    ''' started or failed.
    ''' </summary>
    Public Function executeEXE(ByVal sPath As String) As Boolean
        sExePath = sPath
        Dim t As New Threading.Thread(AddressOf CallRestart)
        t.Start()
        Return True
    End Function


    ''' <summary>
    ''' Waits on the started program on the worker thread; a failure to start is ignored.
    ''' </summary>
    Private Sub CallRestart()
        Dim myProcess As New Process


        Dim myProcessStartInfo As ProcessStartInfo

        Try
            myProcessStartInfo = New ProcessStartInfo(sExePath)
            ' The working folder is the path minus its last 13 characters, so
            ' "C:\POS\Program12.exe" gives "C:\POS\"; it matches the folder only for a
            ' 13-character file name.
            myProcessStartInfo.WorkingDirectory = sExePath.Substring(0, sExePath.Length - 13)
            myProcess.StartInfo = myProcessStartInfo
            myProcess.Start()
            myProcess.WaitForExit()
            myProcess.Close()
        Catch ex As Exception

            Exit Sub

        End Try
    End Sub


    ''' <summary>
    ''' Delete a local file
    ''' </summary>
    ''' <param name="sFile">Local File Path</param>
    ''' <remarks></remarks>
    Public Sub DeleteFile(ByVal sFile As String)
        If System.IO.File.Exists(sFile) Then
            System.IO.File.Delete(sFile)
        End If
    End Sub

    ''' <summary>
    ''' Adds the amount to the user's CreditUsage in AcCreditController; the number is written into
    ''' the SQL with Double.ToString.
    ''' </summary>
    Public Sub UpdateUserCreditLimit(ByVal sUser As String, ByVal dAmount As Double)
        ExecSQL("Update AcCreditController Set CreditUsage=CreditUsage+" + dAmount.ToString + " Where Code=" + stQuotedStr(sUser))
    End Sub

    ''' <summary>
    ''' Adds the AcCSM Amount of the document to the user's CreditUsage; whether that lowers usage
    ''' depends on the sign stored there.
    ''' </summary>
    Public Sub UndoUserCreditLimit(ByVal sUser As String, ByVal sDocNo As String)
        ExecSQL("Update AcCreditController Set CreditUsage=CreditUsage + (Select Amount From AcCSM Where DocumentNo=" + stQuotedStr(sDocNo) + ") Where Code=" + stQuotedStr(sUser))
    End Sub

    ''' <summary>
    ''' True when the user has no credit left; no AcCreditController row means not controlled, so
    ''' False. Limit 100, usage 85, alert 80 returns False with an "almost reach" warning; usage 100
    ''' returns True with the exceed message. An error leaves the initial True.
    ''' </summary>
    Public Function CheckUserExceedCredit(ByVal sUser As String) As Boolean
        Dim result As Boolean = True
        Dim dt As DataTable = Nothing
        Try
            dt = OpenSql("Select CreditLimit, CreditUsage, AlertCreditAmt From AcCreditController Where Code = " + stQuotedStr(sUser))
            If dt.Rows.Count > 0 Then

                If CDbl(dt.Rows(0)("CreditLimit")) - CDbl(dt.Rows(0)("CreditUsage")) > 0 Then

                    result = False
                    ' An alert amount of 0 turns the warning off.
                    If CDbl(dt.Rows(0)("AlertCreditAmt")) <> 0 And CDbl(dt.Rows(0)("CreditUsage")) > CDbl(dt.Rows(0)("AlertCreditAmt")) Then
                        ShowWaitDialog("Your Credit Usage <<" + FormatNumber(CDbl(dt.Rows(0)("CreditUsage")).ToString) + ">>  Almost Reach The Limit <<" + FormatNumber(CDbl(dt.Rows(0)("CreditLimit")).ToString) + ">>", True)
                    End If
                Else
                    result = True
                    ShowWaitDialog("Your Credit Usage <<" + FormatNumber(CDbl(dt.Rows(0)("CreditUsage")).ToString) + ">> Exceed Credit Limit <<" + FormatNumber(CDbl(dt.Rows(0)("CreditLimit")).ToString) + ">. Please Go to Reload", True)
                End If
            Else
                result = False
            End If
        Catch ex As Exception
        Finally
            dt.Dispose()
        End Try
        Return result
    End Function

#Region "Report Viewer Setting"

    ''' <summary>
    ''' Writes a fixed host and port to PosConnection.xml in a fixed folder, overwriting any earlier
    ''' file.
    ''' </summary>
    Public Sub ExportConnectionData()
        Dim iXMLConnection As New XmlTextWriter("C:\SmartPos\PosConnection.xml", Encoding.UTF8)
        iXMLConnection.WriteStartDocument(True)
        iXMLConnection.Formatting = Formatting.Indented
        iXMLConnection.Indentation = 2

        iXMLConnection.WriteStartElement("PosConnection")

        iXMLConnection.WriteStartElement("Server_Host")
        iXMLConnection.WriteString("127.0.0.1")
        iXMLConnection.WriteEndElement()

        iXMLConnection.WriteStartElement("Server_Port")
        iXMLConnection.WriteString("8099")
        iXMLConnection.WriteEndElement()

        iXMLConnection.WriteEndElement()
        iXMLConnection.WriteEndDocument()
        iXMLConnection.Close()
    End Sub

    ''' <summary>
    ''' Polygon inset 2 pixels from the edges: left middle, top middle, right middle, bottom middle.
    ''' Width 100 and height 60 give (2,30), (49,2), (98,30), (50,58); Doubles are converted to the
    ''' Integer Point coordinates by VB's rounding.
    ''' </summary>
    Public Function DiamondShape(ByVal dWidth As Double, ByVal dHeight As Double) As Drawing2D.GraphicsPath
        Dim allpoints As Point() = {New Point(2, dHeight / 2), _
                                    New Point((dWidth / 2) - 1, 2), _
                                    New Point(dWidth - 2, dHeight / 2), _
                        New Point(dWidth / 2, dHeight - 2)}
        Dim gp As New Drawing2D.GraphicsPath()
        gp.AddPolygon(allpoints)
        Return gp
    End Function

    ''' <summary>
    ''' Ellipse in a rectangle starting at (2,2); width 100 and height 60 give a 95 by 55 rectangle.
    ''' </summary>
    Public Function EclipseShape(ByVal dWidth As Double, ByVal dHeight As Double) As Drawing2D.GraphicsPath
        Dim r As Rectangle = New Rectangle(2, 2, CInt(dWidth - 5), CInt(dHeight - 5))
        Dim ellipsePath As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath()
        ellipsePath.AddEllipse(r)
        Return ellipsePath
    End Function
#End Region

    ''' <summary>
    ''' Runs the end-of-day procedure for the terminal and time range into "DailySummary", adds the
    ''' company profile and outputs EndOfDay.mrt by PrintType. There is no error handling here, so
    ''' failures reach the caller.
    ''' </summary>
    Public Sub GenEODReport(ByVal PrintType As Integer, ByVal sTerminal As String, ByVal dStaTime As DateTime, ByVal dEndTime As DateTime)
        Dim sqlstring As String
        Dim ds As New DataSet
        Dim Report As New StiReport
        sqlstring = "exec pfRpPOSEndOfDay " + stQuotedStr(sTerminal) + "," + stSqlDateTime(dStaTime) + "," + stSqlDateTime(dEndTime)
        Dim da As New SqlDataAdapter(sqlstring, frmLogin.ConnectionString)
        ds.Clear()
        da.Fill(ds, "DailySummary")
        da.Dispose()
        Report.Load(Application.StartupPath + "\Report\EndOfDay.mrt")
        Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
        da2.Fill(ds, "SysCompanyProfile")
        da2.Dispose()
        Report.RegData(ds)
        Report.Render(False)

        Select Case PrintType
            Case 0
                Report.Show()
            Case 1
                Report.Design()
            Case 2
                Report.Print(False, 1)
        End Select
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the module's sTerminal, not a parameter, for the terminal; otherwise the same flow as
    ''' GenEODReport with DailySummary.mrt.
    ''' </summary>
    Public Sub GenDailySummaryReport(ByVal PrintType As Integer, ByVal dStaTime As DateTime, ByVal dEndTime As DateTime)
        Dim sqlstring As String
        Dim ds As New DataSet
        Dim Report As New StiReport


        sqlstring = "exec PfRpPosDailySummary " + stQuotedStr(sTerminal) + "," + stSqlDateTime(dStaTime) + "," + stSqlDateTime(dEndTime)
        Dim da As New SqlDataAdapter(sqlstring, frmLogin.ConnectionString)
        ds.Clear()
        da.Fill(ds, "DailySummary")
        da.Dispose()
        Report.Load(Application.StartupPath + "\Report\DailySummary.mrt")
        Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
        da2.Fill(ds, "SysCompanyProfile")
        da2.Dispose()
        Report.RegData(ds)


        Report.Render(False)
        Select Case PrintType
            Case 0
                Report.Show()
            Case 1
                Report.Design()
            Case 2
                Report.Print(False, 1)
        End Select
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' Collection report for the time range across all terminals; same flow and no error handling.
    ''' </summary>
    Public Sub GenDailyCollectionReport(ByVal PrintType As Integer, ByVal dStaTime As DateTime, ByVal dEndTime As DateTime)
        Dim sqlstring As String
        Dim ds As New DataSet
        Dim Report As New StiReport
        sqlstring = "exec PfRpPosDailyCollection " + stSqlDateTime(dStaTime) + "," + stSqlDateTime(dEndTime)
        Dim da As New SqlDataAdapter(sqlstring, frmLogin.ConnectionString)
        ds.Clear()
        da.Fill(ds, "DailyCollection")
        da.Dispose()
        Report.Load(Application.StartupPath + "\Report\DailyCollection.mrt")
        Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
        da2.Fill(ds, "SysCompanyProfile")
        da2.Dispose()
        Report.RegData(ds)
        Report.Render(False)
        Select Case PrintType
            Case 0
                Report.Show()
            Case 1
                Report.Design()
            Case 2
                Report.Print(False, 1)
        End Select
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' Deposit collection report for the time range into table "Deposit"; same flow.
    ''' </summary>
    Public Sub GenDepositCollectionReport(ByVal PrintType As Integer, ByVal dStaTime As DateTime, ByVal dEndTime As DateTime)
        Dim sqlstring As String
        Dim ds As New DataSet
        Dim Report As New StiReport
        sqlstring = "exec pfRpPOSDepositCollection " + stSqlDateTime(dStaTime) + "," + stSqlDateTime(dEndTime)
        Dim da As New SqlDataAdapter(sqlstring, frmLogin.ConnectionString)
        ds.Clear()
        da.Fill(ds, "Deposit")
        da.Dispose()

        Report.Load(Application.StartupPath + "\Report\DepositCollection.mrt")
        Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
        da2.Fill(ds, "SysCompanyProfile")
        da2.Dispose()
        Report.RegData(ds)
        Report.Render(False)

        Select Case PrintType
            Case 0
                Report.Show()
            Case 1
                Report.Design()
            Case 2
                Report.Print(False, 1)
        End Select
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' Refund report for the time range into table "Refund"; same flow.
    ''' </summary>
    Public Sub GenRefundReport(ByVal PrintType As Integer, ByVal dStaTime As DateTime, ByVal dEndTime As DateTime)
        Dim sqlstring As String
        Dim ds As New DataSet
        Dim Report As New StiReport
        sqlstring = "exec pfrpposRefund " + stSqlDateTime(dStaTime) + "," + stSqlDateTime(dEndTime)
        Dim da As New SqlDataAdapter(sqlstring, frmLogin.ConnectionString)
        ds.Clear()
        da.Fill(ds, "Refund")
        da.Dispose()

        Report.Load(Application.StartupPath + "\Report\Refund.mrt")
        Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
        da2.Fill(ds, "SysCompanyProfile")
        da2.Dispose()
        Report.RegData(ds)
        Report.Render(False)

        Select Case PrintType
            Case 0
                Report.Show()
            Case 1
                Report.Design()
            Case 2
                Report.Print(False, 1)
        End Select
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' Detail report with range filters for terminal, cashier, sales person, customer, time and
    ''' waiter, in the order the procedure takes them.
    ''' </summary>
    Public Sub GenDailyDetailReport(ByVal PrintType As Integer, ByVal sStaTerminal As String, ByVal sEndTerminal As String, ByVal sStaCashier As String, ByVal sEndCAshier As String, ByVal sStaSalesPerson As String, ByVal sEndSalesPerson As String, ByVal sStaCustomer As String, ByVal sEndCustomer As String, ByVal dStaTime As DateTime, ByVal dEndTime As DateTime, ByVal sStaWaiter As String, ByVal sEndWaiter As String, ByVal iStaOrder As Integer, ByVal iEndOrder As Integer)
        Dim sParam As String
        ' Both order values are passed plus one, so 0 goes to the procedure as 1.
        sParam = stQuotedStr(sStaTerminal) + "," + stQuotedStr(sEndTerminal) + "," + stQuotedStr(sStaCashier) + "," + _
            stQuotedStr(sEndCAshier) + "," + stQuotedStr(sStaSalesPerson) + "," + stQuotedStr(sEndSalesPerson) + "," + _
            stQuotedStr(sStaCustomer) + "," + stQuotedStr(sEndCustomer) + "," + stSqlDateTime(dStaTime) + "," + _
            stSqlDateTime(dEndTime) + "," + stQuotedStr(sStaWaiter) + "," + stQuotedStr(sEndWaiter) + "," + (iStaOrder + 1).ToString + "," + (iEndOrder + 1).ToString
        Dim sqlstring As String
        Dim ds As New DataSet
        Dim Report As New StiReport
        sqlstring = "exec PfRpPosDailyDetail " + sParam
        Dim da As New SqlDataAdapter(sqlstring, frmLogin.ConnectionString)
        ds.Clear()
        da.Fill(ds, "DailyDetail")
        da.Dispose()
        Report.Load(Application.StartupPath + "\Report\DailyDetail.mrt")
        Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
        da2.Fill(ds, "SysCompanyProfile")
        da2.Dispose()
        Report.RegData(ds)
        Report.Render(False)

        Select Case PrintType
            Case 0
                Report.Show()
            Case 1
                Report.Design()
            Case 2
                Report.Print(False, 1)
        End Select
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the SQL through a data adapter on frmLogin.conn and returns True when it produces no
    ''' rows. An error shows a dialog and ends with Boolean's default False.
    ''' </summary>
    Public Function ExecuteSQLNonQuery(ByVal sqlCmd As String) As Boolean
        Dim da As New SqlDataAdapter(sqlCmd, frmLogin.conn)
        Dim dt As New DataTable
        Try
            If frmLogin.conn.State = ConnectionState.Closed Then
                frmLogin.conn.Open()
            End If
            da.Fill(dt)
            da.Dispose()
            frmLogin.conn.Close()

            If dt.Rows.Count = 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            CatchError(50075, "Error Executing Sql Command.Process Abort.", ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Runs a query on frmLogin.conn, opening it only when closed and closing it after; on error it
    ''' returns an empty table.
    ''' </summary>
    Public Function ExecuteSQLCommand(ByVal sqlCmd As String) As DataTable
        Dim da As New SqlDataAdapter(sqlCmd, frmLogin.conn)
        Dim dt As New DataTable
        Try
            If frmLogin.conn.State = ConnectionState.Closed Then
                frmLogin.conn.Open()
            End If
            da.Fill(dt)
            da.Dispose()
            frmLogin.conn.Close()
        Catch ex As Exception
            CatchError(50075, "Error Executing Sql Command.Process Abort.", ex.Message)
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Checks that swiped card text has the shape the settings describe before FilterTrackInfo cuts
    ''' out the value. Positive manual positions override the marker checks. Track "1" tests markers
    ''' by position, track "2" scans after the first "?". Any other track number, or an error,
    ''' returns False.
    ''' </summary>
    Public Function CheckTrackInfo(ByVal Text As String, ByVal TrackNum As String, ByVal TrackStart As String, ByVal TrackEnd As String, ByVal UsingColumn As String, ByVal CSeparator As String, ByVal ManualReadFr As Integer, ByVal ManualReadTo As Integer) As Boolean
        Text = Text.Trim()

        Try
            ' Marker mode applies only when both manual positions are 0 or less.
            If ManualReadFr <= 0 And ManualReadTo <= 0 Then
                Select Case TrackNum
                    Case "1"
                        If Text.IndexOf(TrackEnd) = -1 Then
                            Return False
                        End If
                        If Text.IndexOf(TrackStart) = -1 Then
                            Return False
                        End If
                        ' A single space stands for "not set": a column choice and a separator
                        ' must be both set or both unset, otherwise the text is rejected.
                        If (UsingColumn <> " ") And (CSeparator = " ") Then
                            Return False
                        End If
                        If (UsingColumn = " ") And (CSeparator <> " ") Then
                            Return False
                        End If
                        If (UsingColumn <> " ") And Text.IndexOf(CSeparator) = -1 Then
                            Return False
                        End If

                        ' The separator must sit at a different position from the end marker.
                        If (Text.IndexOf(CSeparator) = Text.IndexOf(TrackEnd)) Then
                            Return False
                        End If

                        Return True
                    ' Track 2 needs a "?" and scans what follows it. "AB?;123=45?" with start ";",
                    ' end "?" and separator "=" finds ";" then "=" and stops at the final "?",
                    ' giving True.
                    Case "2"
                        Dim iStart As Integer
                        Dim iCharSeparator As Integer = 0
                        Dim bTrackStart As Boolean = False
                        Dim bTrackEnd As Boolean = False
                        Dim bCharSeparator As Boolean = False


                        If Text.IndexOf("?") = -1 Then
                            Return False
                        End If

                        If (UsingColumn <> " ") And Text.IndexOf(CSeparator) = -1 Then
                            Return False
                        End If
                        If (UsingColumn <> " ") And (CSeparator = " ") Then
                            Return False
                        End If
                        If (UsingColumn = " ") And (CSeparator <> " ") Then
                            Return False
                        End If

                        iCharSeparator = Text.IndexOf("?")
                        For iStart = Text.IndexOf("?") + 1 To Text.Length - 1
                            If Text(iStart) = TrackStart.ToCharArray Then
                                bTrackStart = True
                            ElseIf Text(iStart) = TrackEnd.ToCharArray Then
                                bTrackEnd = True
                                Exit For
                            ElseIf Text(iStart) = CSeparator.ToCharArray And iStart > iCharSeparator Then

                                bCharSeparator = True

                            End If
                        Next

                        If bTrackStart = True And bTrackEnd = True And (bCharSeparator = True Or CSeparator = String.Empty) Then
                            Return True
                        End If

                        Return False

                End Select

            Else
                ' Manual mode accepts text with different From and To positions and length at
                ' least From + To, which covers the slice FilterTrackInfo takes from position From
                ' − 1.
                If ManualReadFr <> ManualReadTo Then
                    If Text.Length >= ManualReadFr + ManualReadTo Then
                        Return True
                    End If
                End If
            End If


        Catch ex As Exception
            CatchError(60011, "Error while reading Magnetic Card", ex.ToString)
        End Try


        Return False

    End Function

    ''' <summary>
    ''' Returns True only when the start, end, card and name markers all appear and the card and
    ''' name markers are the same character, since only then is bFirstChar set. An error reports
    ''' 60011 and ends with the default False.
    ''' </summary>
    Public Function CheckCreditCardInfo(ByVal Text As String, ByVal startChar As String, ByVal endChar As String, ByVal cardChar As String, ByVal nameChar As String) As Boolean
        Text = Text.Trim()
        Dim bStartChar As Boolean
        Dim bEndChar As Boolean
        Dim bCardChar As Boolean
        Dim bNameChar As Boolean
        Dim bFirstChar As Boolean
        Try
            If Text.IndexOf(startChar) <> -1 Then
                bStartChar = True
            End If
            If Text.IndexOf(endChar) <> -1 Then
                bEndChar = True
            End If
            If cardChar = nameChar Then
                If Text.IndexOf(nameChar) > Text.IndexOf(cardChar) Then
                    bFirstChar = True
                Else
                    bFirstChar = True

                End If
            End If
            If Text.IndexOf(cardChar) <> -1 Then
                bCardChar = True
            End If
            If Text.IndexOf(nameChar) <> -1 Then
                bNameChar = True
            End If

            If bStartChar = True And bEndChar = True And bCardChar = True And bNameChar = True And bFirstChar = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            CatchError(60011, "Error while reading Magnetic Card", ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Cuts the wanted value out of swiped text under the same settings as CheckTrackInfo; it
    ''' returns "" when no case applies or the cut fails, reporting 60011 for the latter.
    ''' </summary>
    Public Function FilterTrackInfo(ByVal Text As String, ByVal TrackNum As String, ByVal TrackStart As String, ByVal TrackEnd As String, ByVal UsingColumn As String, ByVal CSeparator As String, ByVal ManualReadFr As Integer, ByVal ManualReadTo As Integer) As String

        Text = Text.Trim()

        Try
            If ManualReadFr <= 0 And ManualReadTo <= 0 Then
                Select Case TrackNum
                    Case "1"
                        If CSeparator = String.Empty Or CSeparator = " " Then
                            ' A "%" start skips one more character: "%BABC?" with end "?" gives
                            ' Substring(2, 5 − 0 − 2), which is "ABC".
                            If TrackStart = "%" Then
                                Return Text.Substring(Text.IndexOf(TrackStart) + 2, Text.IndexOf(TrackEnd) - Text.IndexOf(TrackStart) - 2)
                            Else
                                Return Text.Substring(Text.IndexOf(TrackStart) + 1, Text.IndexOf(TrackEnd) - Text.IndexOf(TrackStart) - 1)
                            End If

                        ElseIf UsingColumn = "1" Then
                            If TrackStart = "%" Then
                                Return Text.Substring(Text.IndexOf(TrackStart) + 2, Text.IndexOf(CSeparator) - Text.IndexOf(TrackStart) - 2)
                            Else
                                Return Text.Substring(Text.IndexOf(TrackStart) + 1, Text.IndexOf(CSeparator) - Text.IndexOf(TrackStart) - 1)
                            End If

                        ElseIf UsingColumn = "2" Then
                            ' Column "2" takes what lies between the separator and the end marker,
                            ' one character shorter when the start is "%".
                            If TrackStart = "%" Then
                                Return Text.Substring(Text.IndexOf(CSeparator) + 1, Text.IndexOf(TrackEnd) - Text.IndexOf(CSeparator) - 2)
                            Else
                                Return Text.Substring(Text.IndexOf(CSeparator) + 1, Text.IndexOf(TrackEnd) - Text.IndexOf(CSeparator) - 1)
                            End If
                        End If
                    ' Positions come from the scan after the first "?". For "AB?;123=45?" start is
                    ' 3, separator 7, end 10: column "1" gives "123", column "2" gives "45", no
                    ' separator gives "123=45".
                    Case "2"
                        Dim iStart As Integer
                        Dim iTStart As Integer = 0
                        Dim iTEnd As Integer = 0
                        Dim iCStart As Integer = 0
                        Dim iCharSeparator As Object = Text.IndexOf("?")

                        For iStart = Text.IndexOf("?") + 1 To Text.Length - 1
                            If Text(iStart) = TrackStart.ToCharArray Then
                                iTStart = iStart
                            ElseIf Text(iStart) = TrackEnd.ToCharArray Then
                                iTEnd = iStart
                                Exit For
                            ElseIf Text(iStart) = CSeparator.ToCharArray And iStart > iCharSeparator Then
                                iCStart = iStart

                            End If
                        Next

                        If CSeparator = String.Empty Or CSeparator = " " Then
                            Return Text.Substring((iTStart + 1), (iTEnd - iTStart) - 1)
                        ElseIf UsingColumn = "1" Then
                            Return Text.Substring((iTStart + 1), (iCStart - iTStart) - 1)
                        ElseIf UsingColumn = "2" Then
                            Return Text.Substring((iCStart + 1), (iTEnd - iCStart) - 1)
                        End If


                End Select

            Else
                ' Manual mode takes To characters starting at 1-based position From: From 3 and To
                ' 4 give characters 3 to 6.
                Return Text.Substring(ManualReadFr - 1, ManualReadTo)

            End If
        Catch ex As Exception
            CatchError(60011, "Error while reading Magetic Card!", ex.ToString)
        End Try

        Return ""

    End Function
    ''' <summary>
    ''' Splits card text on the four markers and returns a six-slot array. "%B123^DOE/JOHN^25?" with
    ''' start "%", card and name "^", end "?" splits to "", "B123", "DOE/JOHN", "25", "". Slots fill
    ''' as "B123", "25", then the name parts overwrite from slot 1, giving B123, DOE, JOHN.
    ''' </summary>
    Public Function FilterCreditCardInfo(ByVal Text As String, ByVal startChar As String, ByVal endChar As String, ByVal cardChar As String, ByVal nameChar As String, ByVal maskChar As Boolean) As String()
        Text = Text.Trim()
        Try
            Dim resultList(5) As String, infoTemp() As String
            Dim splitChar(3) As Char
            Dim stopChar() As Char = New Char() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
            splitChar(0) = startChar
            splitChar(1) = cardChar
            splitChar(2) = nameChar
            splitChar(3) = endChar
            infoTemp = Text.Split(splitChar)
            Dim strArr() As String = Nothing
            ' The third piece is cut at its first digit before splitting on "/", so data running
            ' on after the name is dropped.
            If Not infoTemp(2).IndexOfAny(stopChar) = -1 Then
                infoTemp(2) = infoTemp(2).Substring(0, infoTemp(2).IndexOfAny(stopChar))
                strArr = infoTemp(2).Split("/")
            Else
                strArr = infoTemp(2).Split("/")
            End If
            Dim x As Integer = 0
            For Each info In infoTemp
                If info <> "" And info.IndexOf("/") = -1 Then
                    resultList(x) = info
                    x += 1
                End If
            Next
            ' The name parts overwrite from slot 1, so whatever the first loop put there is
            ' replaced.
            x = 1
            For Each info In strArr
                resultList(x) = info
                x += 1
            Next
            Return resultList
        Catch ex As Exception
            CatchError(60011, "Error while reading Magetic Card!", ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Builds a Bitmap from a byte-array column of the row; a DBNull column fails the DirectCast.
    ''' </summary>
    Public Function ConvertImage(ByVal dRow As DataRow, ByVal sColname As String) As Image
        Dim bmp As Bitmap
        Dim imageBytes As Byte() = DirectCast(dRow(sColname), Byte())
        ' The stream is left open because GDI+ needs it for the life of the Bitmap.
        Dim ms As New System.IO.MemoryStream(imageBytes, 0, imageBytes.Length)

        bmp = New Bitmap(ms)

        Return bmp
    End Function





    ''' <summary>
    ''' Loads the Grid Column Layout & Hide Column Infromation from FNBDB.
    ''' </summary>
    ''' <param name="gdView">Gridview name</param>
    ''' <param name="dtAcFormSetting">Form setting rows of the current form</param>
    ''' <remarks></remarks>
    Public Sub LoadGridSetting(ByVal gdView As Views.Grid.GridView, ByVal dtAcFormSetting As DataTable)
        ' Restores the grid layout from the first setting row's ObjectProperty XML; no rows leaves
        ' the layout as it is, and errors appear in a message box.
        Try
            If dtAcFormSetting.Rows.Count > 0 Then

                Dim oSerializeEnquiryForm As New SerializeEnquiryForm
                oSerializeEnquiryForm = GenericXmlSerializer.DeserializeObject(Of SerializeEnquiryForm)(dtAcFormSetting.Rows(0)("ObjectProperty").ToString())

                SetGridViewLayoutData(gdView, oSerializeEnquiryForm.GridViewLayout)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the Grid Column Layout & Hide Column Infromation to FNBDB. Should be called during SaveFormSetting Method 
    ''' </summary>
    ''' <param name="gdView">Gridview name</param>
    ''' <param name="ObjectId">ObjectID of the current form</param>
    ''' <remarks></remarks>
    Public Sub SaveGridSetting(ByVal gdView As Views.Grid.GridView, ByVal dtAcFormSetting As DataTable, ByVal ObjectId As String, Optional ByVal bShowMessage As Boolean = True)
        ' Stores the grid's current layout in the first setting row, or in a new row keyed by
        ' ObjectId when there is none, then writes the table back through the AcFormSetting
        ' adapter.
        Try
            Dim oSerializeEnquiryForm As New SerializeEnquiryForm
            Dim oAcFormSettingTA As New FNBDataSetTableAdapters.AcFormSettingTableAdapter

            oSerializeEnquiryForm.GridViewLayout = GetGridViewLayoutData(gdView)

            If dtAcFormSetting.Rows.Count > 0 Then

                Dim drAcFormSetting As DataRow = dtAcFormSetting.Rows(0)

                drAcFormSetting.BeginEdit()
                drAcFormSetting("ObjectProperty") = GenericXmlSerializer.SerializeObject(Of SerializeEnquiryForm)(oSerializeEnquiryForm)
                drAcFormSetting.EndEdit()

            Else
                Dim drAcFormSetting As DataRow = dtAcFormSetting.NewRow

                drAcFormSetting("AcObjectID") = ObjectId
                drAcFormSetting("ObjectProperty") = GenericXmlSerializer.SerializeObject(Of SerializeEnquiryForm)(oSerializeEnquiryForm)
                dtAcFormSetting.Rows.Add(drAcFormSetting)
            End If

            ' The table must be the typed AcFormSetting table, or the CType throws into the Catch.
            oAcFormSettingTA.Update(CType(dtAcFormSetting, FNBDataSet.AcFormSettingDataTable))
            If bShowMessage Then MsgBox("Grid Setting Saved", MsgBoxStyle.Information, "Save Grid Setting")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gets the Grid View Layout Property from the Grid and returns the stream
    ''' </summary>
    ''' <param name="grdView"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetGridViewLayoutData(ByVal grdView As Views.Grid.GridView) As Byte()
        ' Saves the layout into a memory stream and returns its bytes, the form
        ' SetGridViewLayoutData reads back.
        Using s As New System.IO.MemoryStream()
            grdView.SaveLayoutToStream(s)
            Return s.ToArray()
        End Using
    End Function
    ''' <summary>
    ''' Restores the Grid View Layout Property of Grid from the stream
    ''' </summary>
    ''' <param name="grdView">GridView Name</param>
    ''' <param name="data">GridView Layout Stream (Returned by GetGridViewLayoutData)</param>
    ''' <remarks></remarks>
    Private Sub SetGridViewLayoutData(ByVal grdView As Views.Grid.GridView, ByVal data As Byte())

        ' Missing or empty layout data leaves the grid unchanged.
        If data Is Nothing OrElse data.Length = 0 Then
            Return
        End If


        Using s As New System.IO.MemoryStream(data)
            Try
                grdView.RestoreLayoutFromStream(s)
            Catch ex As Exception
                ' A restore failure is rethrown with "Wrong data format", keeping the original as
                ' inner exception.
                Throw New Exception("Wrong data format", ex)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Restores each grid's layout from the setting row saved under the form name and the grid's
    ''' name, as SaveGridSetting stores it.
    ''' </summary>
    Public Sub LoadMultiGridSetting(ByVal gdViews As Views.Grid.GridView(), ByVal dtAcFormSetting As DataTable, ByVal sFormName As String)
        For Each gdView As Views.Grid.GridView In gdViews
            Try
                ' The name is escaped for the filter expression, so a quote in a form or grid name
                ' does not break the Select.
                Dim rows() As DataRow = dtAcFormSetting.Select("AcObjectID = '" & (sFormName & "." & gdView.Name).Replace("'", "''") & "'")
                If rows.Length > 0 Then
                    Dim oSerializeEnquiryForm As SerializeEnquiryForm = GenericXmlSerializer.DeserializeObject(Of SerializeEnquiryForm)(rows(0)("ObjectProperty").ToString())
                    SetGridViewLayoutData(gdView, oSerializeEnquiryForm.GridViewLayout)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Reads a response stream to its end as text.
    ''' </summary>
    Public Function CopyAndReadStream(ByVal stream As IO.Stream) As String
        ' Disposing the reader also closes the stream passed in.
        Using reader As New IO.StreamReader(stream)
            Return reader.ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' Writes the version text compiled into this module to Sysparam.CurrentVersion.
    ''' </summary>
    Public Sub UpdateVersionInfo()
        ExecSQL("Update Sysparam Set CurrentVersion = " + stQuotedStr("2023.2 Build 0009"))

    End Sub

    ''' <summary>
    ''' True only when the counter is open ("O"), today's date is after the cutoff date, and the
    ''' time of day has reached the cutoff time.
    ''' </summary>
    Public Function CheckOpenCounter() As Boolean
        If Date.Now.TimeOfDay >= sBusinessCutOffTime And Date.Now.Date > sBusinessCutOffDate And sCounterStatus = "O" Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Runs a query on the remote server through the socket client, initialising and logging in on
    ''' every call. Query errors are logged silently as 99000, and any failure returns Nothing
    ''' rather than an empty table, so callers must check for Nothing.
    ''' </summary>
    Public Function OpenRemoteSql(ByVal sSql As String) As DataTable
        Try
            SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", sDownHost, sDownPort))

            SmartIMSSocket.Instance().LoginWithEncryptPassword(sDownUserName, sDownPassword, sDownDBName)
            Dim cmd As New SmartCommand(sSql)
            Dim ErrMsgLst As New SmartAccErrMsgList()
            Dim dt As New DataTable
            ' DoEvents lets the UI handle pending messages before the blocking remote call.
            Application.DoEvents()
            dt = cmd.ExecuteDataTable(ErrMsgLst)
            If ErrMsgLst.Count > 0 Then
                Call InsertError(99000, "Query-Error", ErrMsgLst.Text)
                Return Nothing
            End If

            Return dt
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Same remote connection steps as OpenRemoteSql for a command with no result set; True on
    ''' success, False on logged or thrown errors.
    ''' </summary>
    Public Function ExecuteRemoteNonQuerySQL(ByVal sSql As String) As Boolean
        Try
            SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", sDownHost, sDownPort))

            SmartIMSSocket.Instance().LoginWithEncryptPassword(sDownUserName, sDownPassword, sDownDBName)
            Dim cmd As New SmartCommand(sSql)
            Dim ErrMsgLst As New SmartAccErrMsgList()
            Application.DoEvents()
            cmd.ExecuteNonQueryCommand(ErrMsgLst)

            If ErrMsgLst.Count > 0 Then
                Call InsertError(99000, "Query-Error", ErrMsgLst.Text)
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' True when a TCP connection to port 80 of a public web host opens; any failure, such as DNS,
    ''' refusal or timeout, gives False.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Try
            Dim client As New TcpClient("www.google.com", 80)
            client.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Kitchen ticket split into one ticket per unit. Each position is copied |qty| times under new
    ''' positions from 1001, quantity set to 1 or −1, then the originals below 1000 are removed.
    ''' Position 3 with qty 2 and a modifier row becomes 1001 and 1002, each with both rows. Data
    ''' must be fetched as "Kitchen".
    ''' </summary>
    Public Sub GenerateKitchenByQty(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer, ByVal sPrinterName As String)


        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(SqlStr, frmLogin.ConnectionString)
        Dim Report As New StiReport
        Dim pd As New PrintDocument
        Try
            ds.Clear()
            da.Fill(ds, sDataTableName)
            da.Dispose()

            Report.Load(Application.StartupPath + "\Report\" + sReportName)

            Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da2.Fill(ds, "SysCompanyProfile")
            da2.Dispose()

            '*****************Print Duplicate Kitchen Printout*****************
            Dim iDupPos As Integer = 1000
            ' The copy source is a snapshot taken before any row is added, so new copies are not
            ' copied again.
            Dim drCopy() As DataRow = ds.Tables("Kitchen").Select()
            Dim iDupPosNo, iCount As Integer
            ' The loop bound is fixed when the loop starts, so added rows are not visited; a new
            ' position is detected only when PositionNo changes from the row before, so rows of
            ' one position must be adjacent.
            For y As Integer = 0 To ds.Tables("Kitchen").Rows.Count - 1
                If iDupPosNo <> ds.Tables("Kitchen").Rows(y)("PositionNo") Then
                    iDupPosNo = CInt(ds.Tables("Kitchen").Rows(y)("PositionNo"))
                    iCount = Math.Abs(ds.Tables("Kitchen").Rows(y)("qty"))
                    For t As Integer = 1 To iCount
                        iDupPos = iDupPos + 1
                        If ds.Tables("Kitchen").Rows(y)("qty") <> 0 Then
                            For Each r As DataRow In drCopy
                                If r("PositionNo") = iDupPosNo Then
                                    Dim newRow As DataRow = ds.Tables("Kitchen").NewRow()
                                    newRow.ItemArray = r.ItemArray
                                    ' Every row sharing the original position, such as modifiers,
                                    ' is copied into each new position.
                                    newRow("PositionNo") = iDupPos

                                    '****** Amending New Layout to Kitchen printout ********* 
                                    If newRow("qty") > 0 Then
                                        newRow("qty") = 1
                                    ElseIf newRow("qty") < 0 Then
                                        newRow("qty") = -1
                                    End If

                                    ds.Tables("kitchen").Rows.Add(newRow)
                                End If
                            Next
                        End If

                    Next

                End If
            Next

            ' Rows filled from the database are marked Deleted rather than removed, so the For
            ' Each can go on; AcceptChanges below removes them.
            For Each row As DataRow In ds.Tables("Kitchen").Rows
                If row("PositionNo") < 1000 Then
                    row.BeginEdit()
                    row.Delete()
                    row.EndEdit()
                End If
            Next
            ' Commits the deletions so only the renumbered copies reach the report.
            ds.Tables("Kitchen").AcceptChanges()


            Report.RegData(ds)

            If sPrinterName <> "" Then
                Report.PrinterSettings.PrinterName = sPrinterName
            Else
                If String.IsNullOrEmpty(Report.PrinterSettings.PrinterName) Then
                    Report.PrinterSettings.PrinterName = pd.PrinterSettings.PrinterName
                Else
                    Report.PrinterSettings.PrinterName = Report.PrinterSettings.PrinterName
                End If
            End If

            Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False)

            Select Case PrintType
                Case 0
                    Report.Show()
                    CloseWaitDialog(frmDialog)
                Case 1
                    CloseWaitDialog(frmDialog)
                    Report.Design()
                Case 2
                    Report.Print(False, 1)
                    CloseWaitDialog(frmDialog)
            End Select
        Catch ex As Exception
            CatchError(50072, "Error Generating Report.", ex.Message)
            CloseWaitDialog(frmDialog)
        End Try

    End Sub

    ''' <summary>
    ''' <para>Checks whether the POS transaction is balanced or not</para>
    ''' </summary>
    ''' <param name="sDocNo">Document Number of Transaction (Current form's lblsalesNumber text)</param>
    ''' <returns></returns>
    ''' <remarks>True = Transaction is balanced | False = Transaction is unbalanced</remarks>
    Public Function CheckMasterDetailTally(ByVal sDocNo As String) As Boolean
        ' True when the AcCSM header Amount equals the sum of AcCSD ItemTotal for the document; a
        ' missing header also counts as balanced.
        Dim dt As DataTable = OpenSql("Select Amount, (Select IsNull(Sum(ItemTotal),0) from Accsd Where Documentno = " + stQuotedStr(sDocNo) + " ) as SumItemTotal From Accsm Where Documentno = " + stQuotedStr(sDocNo))
        If dt.Rows.Count > 0 Then
            If dt.Rows(0)("Amount") <> dt.Rows(0)("SumItemTotal") Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function


    ''' <summary>
    '''  Threading a Bacground Beep when pressing Enquiry Buttons
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub BackGroundBeep()
        ' A background thread keeps the beeps from blocking the UI and does not keep the process
        ' alive at exit.
        Dim t As New System.Threading.Thread(AddressOf Beep)
        t.IsBackground = True
        t.Start()
    End Sub

    ''' <summary>
    ''' Two beeps of 1800 Hz, each lasting 500 ms, played one after the other.
    ''' </summary>
    Private Sub Beep()
        Console.Beep(1800, 500)
        Console.Beep(1800, 500)
    End Sub


    ''' <summary>
    ''' Checks for AcCard.IsAllowCreditSalesForPOS of the given CardID
    ''' </summary>
    ''' <param name="paramCardID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetIsCustomerAllowCreditSales(ByVal paramCardID As String) As Boolean
        ' A null setting counts as "N"; a card code with no AcCard row makes Rows(0) throw to the
        ' caller.
        Dim sSql As String
        sSql = "Select ISNULL(IsAllowCreditSalesForPOS,'N') AS IsAllowCreditSalesForPOS From AcCard where Code = " + stQuotedStr(paramCardID)
        Dim da As New SqlDataAdapter(sSql, frmLogin.ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        If dt.Rows(0)("IsAllowCreditSalesForPOS").ToString.ToUpper.Equals("Y") Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' <para>Group By clause for Datatables</para>
    ''' <example>Dim dtResult As DataTable = GroupBy("CustomerName", "Amount", dtSource)</example>
    ''' </summary>
    ''' <param name="i_sGroupByColumn">The column you want to group by</param>
    ''' <param name="i_sAggregateColumn">The column you want to sum (adds new column "Count" to the result</param>
    ''' <param name="i_dSourceTable">DataTable source</param>
    ''' <returns>Resultant Group By datatable</returns>
    ''' <remarks></remarks>
    Public Function GroupBy(ByVal i_sGroupByColumn As String, ByVal i_sAggregateColumn As [String], ByVal i_dSourceTable As DataTable) As DataTable

        ' Distinct values of the group column, each with the SUM of the aggregate column in a
        ' column named "Count". Rows (A,5), (A,3), (B,2) give A 8 and B 2.
        Dim dv As New DataView(i_dSourceTable)

        'getting distinct values for group column 
        Dim dtGroup As DataTable = dv.ToTable(True, New [String]() {i_sGroupByColumn})
        'adding column for the row count 
        dtGroup.Columns.Add("Count", GetType(Integer))

        'looping thru distinct values for the group, counting 
        For Each dr As DataRow In dtGroup.Rows
            ' The group value is quoted in the filter, so it is compared as text.
            dr("Count") = i_dSourceTable.Compute("Sum(" & i_sAggregateColumn & ")", i_sGroupByColumn & " = '" & dr(i_sGroupByColumn) & "'")
        Next

        'returning grouped/counted result 
        Return dtGroup
    End Function

#Region "Encrypt/Decrypt"

    ''' <summary>
    ''' <para>Encrypts Data</para>
    ''' </summary>
    ''' <param name="sData">Data to be encrypted</param>
    ''' <returns>Encrypted Data</returns>
    ''' <remarks></remarks>
    Public Function EncryptData(ByVal sData As String) As String
        ' Encrypts with the Rijndael provider of the Encryption helper and returns Base64 text;
        ' DecryptData reverses it with the same provider and key.
        Dim data As Encryption.Data = Nothing
        Dim symmetric As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
        Dim key As New Encryption.Data("YOUR_ENCRYPTION_KEY")
        Dim encrypted As Encryption.Data
        Dim sEncryptData As String

        data = New Encryption.Data(sData)
        encrypted = symmetric.Encrypt(data, key)

        sEncryptData = encrypted.ToBase64()

        Return sEncryptData
    End Function

    ''' <summary>
    ''' <para>Decrypts Data</para>
    ''' </summary>
    ''' <param name="sEncryptData">Data to be decrypted</param>
    ''' <returns>Decrypted Data</returns>
    ''' <remarks></remarks>
    Public Function DecryptData(ByVal sEncryptData As String) As String
        ' Takes Base64 text from EncryptData; text not produced with the same key fails inside
        ' Decrypt and throws to the caller.
        Dim decrypted As Encryption.Data
        Dim symmetric As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
        Dim key As New Encryption.Data("YOUR_ENCRYPTION_KEY")
        Dim data As New Encryption.Data()

        data.Base64 = sEncryptData

        decrypted = symmetric.Decrypt(data, key)

        Return decrypted.ToString
    End Function

#End Region

#Region "ShowProgressbar"
    ''' <summary>
    ''' Shows the progress form modeless and updates it. Empty title or description keeps the
    ''' previous text. "FAILED" turns it red and "SUCCESS" green, both showing OK; any other status,
    ''' compared case-insensitively, shows black with no OK.
    ''' </summary>
    Public Function ShowProcess(ByVal sTitle As String, ByVal sDescription As String, ByVal sProcessStatus As String)
        frmProcess.Show()
        If sTitle <> "" Then
            frmProcess.ProgressPanel.Caption = sTitle
        End If

        If sDescription <> "" Then
            frmProcess.ProgressPanel.Description = sDescription
        End If

        If sProcessStatus.ToUpper = "FAILED" Then
            frmProcess.ProgressPanel.AppearanceCaption.ForeColor = Color.Red
            frmProcess.ProgressPanel.AppearanceDescription.ForeColor = Color.Red
            frmProcess.btnOK.Visible = True
        ElseIf sProcessStatus.ToUpper = "SUCCESS" Then
            frmProcess.ProgressPanel.AppearanceCaption.ForeColor = Color.Green
            frmProcess.ProgressPanel.AppearanceDescription.ForeColor = Color.Green
            frmProcess.btnOK.Visible = True
        Else
            frmProcess.ProgressPanel.AppearanceCaption.ForeColor = Color.Black
            frmProcess.ProgressPanel.AppearanceDescription.ForeColor = Color.Black
            frmProcess.btnOK.Visible = False
        End If

    End Function

#End Region


    ''' <summary>
    ''' Besides call this method you must set the AmountRef/DocumentNoRef/PaymentCodeRef/ApprovalCodeRef to -1 for the sales record
    ''' </summary>
    Public Function InsertPaymentSettle(ByVal param As InsertPaymentSettleParam)
        ' Unpacks the parameter object into the main overload, passing the QR fields as well.
        With param
            InsertPaymentSettle(.MerchantId, .DocNo, .PaymentCode, .CardNo, .PaymentVendor, .PaymentVendorType, .Amount, .CardName, .ApprovalCode, .VendorReferenceNo, .CardType, .TransactionNumber, .Status, .TID, .OrderNumber, .TranType, .MID, .ApplID, .ApplName, .SignatureRequired, .TraceNo, .PrintCustomerCopy, .QRTransactionID, .QRHostRetrievalRefNo)
        End With
    End Function

    ''' <summary>
    ''' Deletes the settlement rows of one payment code on one document.
    ''' </summary>
    Public Sub DeletePaymentSettle(ByVal AcPaymentCode As String, ByVal DocumentNo As String)
        Try
            Dim strSQL As String
            strSQL = "DELETE FROM AcCSMPaymentSettle WHERE AcPaymentCode = {1} AND DocumentNo = {0} "

            ' {0} takes the document number and {1} the payment code, matching their places in the
            ' WHERE clause.
            Dim SQLq As String = String.Format(strSQL, stQuotedStr(DocumentNo), stQuotedStr(AcPaymentCode))

            ExecSQL(SQLq)


        Catch ex As Exception
            CatchError("11100", "Error Delete Payment settle Record", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The form with four more values that the DuitNow and Pine Labs screens pass (outlet, manager or card
    ''' expiry); AcCSMPaymentSettle keeps none of them, so the settlement is written as above.
    ''' </summary>
    Public Function InsertPaymentSettle(ByVal MerchantId As String, ByVal DocNo As String, ByVal PaymentCode As String, ByVal CardNo As String, ByVal PaymentVendor As String, ByVal PaymentVendorType As String, ByVal Amount As Decimal, ByVal CardName As String, ByVal ApprovalCode As String, ByVal VendorReferenceNo As String, ByVal CardType As String, ByVal TransactionNumber As String, ByVal Status As String, ByVal TID As String, ByVal OrderNumber As String, ByVal TranType As String, ByVal MID As String, ByVal ApplID As String, ByVal ApplName As String, ByVal SignatureRequired As String, ByVal TraceNo As String, ByVal PrintCustomerCopy As String, ByVal QRTransactionID As String, ByVal QRHostRetrievalRefNo As String, ByVal AdditionalInfo1 As String, ByVal AdditionalInfo2 As String, ByVal AdditionalInfo3 As String, ByVal AdditionalInfo4 As String)
        ' Forwards to the main overload, dropping the four extra values.
        Return InsertPaymentSettle(MerchantId, DocNo, PaymentCode, CardNo, PaymentVendor, PaymentVendorType, Amount, CardName, ApprovalCode, VendorReferenceNo, CardType, TransactionNumber, Status, TID, OrderNumber, TranType, MID, ApplID, ApplName, SignatureRequired, TraceNo, PrintCustomerCopy, QRTransactionID, QRHostRetrievalRefNo)
    End Function

    ''' <summary>
    ''' Inserts one settlement row into AcCSMPaymentSettle with a new internal reference, the server
    ''' time as TransactionDate and the cashier as CreateBy. Errors are shown and logged, not
    ''' thrown.
    ''' </summary>
    Public Function InsertPaymentSettle(ByVal MerchantId As String, ByVal DocNo As String, ByVal PaymentCode As String, ByVal CardNo As String, ByVal PaymentVendor As String, ByVal PaymentVendorType As String, ByVal Amount As Decimal, ByVal CardName As String, ByVal ApprovalCode As String, ByVal VendorReferenceNo As String, ByVal CardType As String, ByVal TransactionNumber As String, ByVal Status As String, ByVal TID As String, ByVal OrderNumber As String, ByVal TranType As String, ByVal MID As String, ByVal ApplID As String, ByVal ApplName As String, ByVal SignatureRequired As String, ByVal TraceNo As String, ByVal PrintCustomerCopy As String, Optional ByVal QRTransactionID As String = "", Optional ByVal QRHostRetrievalRefNo As String = "")
        Try
            Dim sGuid As String = ""
            ' The GUID text is 36 characters, so the first 20 are kept, hyphens included, as
            ' InternalReferenceNo.
            sGuid = Guid.NewGuid().ToString()
            ' Quotes are removed from the card name before quoting.
            CardName = CardName.Replace("'", "")
            If sGuid.Length > 20 Then
                sGuid = sGuid.Substring(0, 20)
            End If

            ' TranType goes into TransactionType and PrintCustomerCopy into IsPrintCustomerCopy;
            ' Amount is written as its text form without quotes.
            Dim strSQl As String = "Insert Into AcCSMPaymentSettle (MerchantId,DocumentNo,AcPaymentCode,CardNo,PaymentVendor,PaymentVendorType,Amount,CardName,InternalReferenceNo,ApprovalCode,VendorReferenceNo,TransactionDate,Status,CreateBy,CardType,TransactionNumber,TransactionType,TID,TransactionOrderNumber,MID,ApplAID,ApplName,SignatureRequired,TraceNo,IsPrintCustomerCopy,QRTransactionID,QRHostRetrievalRefNo) Values(" + stQuotedStr(MerchantId) + "," + stQuotedStr(DocNo) + "," + stQuotedStr(PaymentCode) + "," + stQuotedStr(CardNo) + "," + stQuotedStr(PaymentVendor) + "," + stQuotedStr(PaymentVendorType) + "," & Amount & "," + stQuotedStr(CardName) + "," + stQuotedStr(sGuid) + "," + stQuotedStr(ApprovalCode) + "," + stQuotedStr(VendorReferenceNo) + ",GetDate()," + stQuotedStr(Status) + "," + stQuotedStr(frmLogin.sCashier) + "," + stQuotedStr(CardType) + "," + stQuotedStr(TransactionNumber) + "," + stQuotedStr(TranType) + "," + stQuotedStr(TID) + "," + stQuotedStr(OrderNumber) + "," + stQuotedStr(MID) + "," + stQuotedStr(ApplID) + "," + stQuotedStr(ApplName) + "," + stQuotedStr(SignatureRequired) + "," + stQuotedStr(TraceNo) + "," + stQuotedStr(PrintCustomerCopy) + "," + stQuotedStr(QRTransactionID) + "," + stQuotedStr(QRHostRetrievalRefNo) + ")"
            ExecSQL(strSQl)
        Catch ex As Exception
            CatchError("11100", "Error Update Card Payment Record", ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Prints a table built in code instead of one filled from SQL; the report sees it under its
    ''' own TableName. Same printer choice and PrintType handling as GenerateReport.
    ''' </summary>
    Public Sub GenerateReportByDataTable(ByVal dtData As DataTable, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer, ByVal sPrinterName As String)

        Dim ds As New DataSet
        Dim Report As New StiReport
        Dim pd As New PrintDocument
        Try
            ds.Clear()

            ' A DataTable can belong to only one DataSet, so adding one that already belongs to
            ' another throws into the Catch.
            ds.Tables.Add(dtData)

            Report.Load(Application.StartupPath + "\Report\" + sReportName)

            Dim da2 As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            da2.Fill(ds, "SysCompanyProfile")
            da2.Dispose()

            Report.RegData(ds)

            If sPrinterName <> "" Then
                Report.PrinterSettings.PrinterName = Trim(sPrinterName)
            Else
                If String.IsNullOrEmpty(Report.PrinterSettings.PrinterName) Then
                    Report.PrinterSettings.PrinterName = pd.PrinterSettings.PrinterName
                Else
                    Report.PrinterSettings.PrinterName = Report.PrinterSettings.PrinterName
                End If
            End If

            Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False)

            Select Case PrintType
                Case 0
                    CloseWaitDialog(frmDialog)
                    Report.Show()
                Case 1
                    CloseWaitDialog(frmDialog)
                    Report.Design()
                Case 2
                    Report.Print(False, 1)
                    CloseWaitDialog(frmDialog)
            End Select
        Catch ex As Exception
            CatchError(50072, "Error Generating Report.", ex.Message)
            CloseWaitDialog(frmDialog)
        End Try

    End Sub

    ''' <summary>
    ''' Appends "[HH:mm:ss] text" to a daily log named after the date as yyMMdd under the logs
    ''' folder, creating the folder and the file when missing.
    ''' </summary>
    Public Sub WriteLog(ByVal Info As String)
        Dim sLogFile As String = Application.StartupPath + "\logs\" + Format(Now, "yyMMdd") + ".log"
        If Not Directory.Exists(Application.StartupPath + "\logs\") Then
            Directory.CreateDirectory(Application.StartupPath + "\logs\")
        End If
        If Not File.Exists(sLogFile) Then
            File.WriteAllText(sLogFile, "[" + Format(Now, "HH:mm:ss") + "] " + Info + " " + vbCrLf)
        Else
            File.AppendAllText(sLogFile, "[" + Format(Now, "HH:mm:ss") + "] " + Info + " " + vbCrLf)
        End If
    End Sub


#Region "Load Dynamic Form"

    ''' <summary>
    ''' Ends the modal dialog of a screen that disposes itself. Mono enables the screens beneath a
    ''' modal form again only when it closes, and refuses Close while the form is disabled or its
    ''' bound boxes fail validation; setting its result closes it all the same.
    ''' </summary>
    Public Sub CloseDialog(ByVal frm As Form)
        ' Acts only on a modal form with no result yet, so a result already chosen by the form is
        ' kept.
        If frm.Modal AndAlso frm.DialogResult = DialogResult.None Then frm.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Shows a form modally over a dimming overlay on the calling form, dropping the caller's
    ''' TopMost for the duration. Finally puts TopMost back, closes the overlay and re-enables the
    ''' forms that were enabled beforehand, even if ShowDialog throws.
    ''' </summary>
    Public Sub ShowDialogWithSplash(ByVal Currentform As Form, ByVal Popupform As Form)
        Dim handle As IOverlaySplashScreenHandle = Nothing
        Dim bIsTopMost As Boolean = False
        'Mono enables the screens a modal form disabled only when it closes, not when it disposes itself
        Dim enabledForms As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Enabled).ToList()
        Try
            'Show Progress Panel
            handle = ShowProgressPanel(Currentform)

            'Disable MDI Parent TopMost
            If Currentform.TopMost = True Then
                bIsTopMost = True
                Currentform.TopMost = False

            End If

            'Enable Form TopMost
            Popupform.TopMost = True

            'Show Form
            Popupform.ShowDialog()

        Finally
            'Enable MDI Parent TopMost after close the form
            If bIsTopMost = True Then
                Currentform.TopMost = True
            End If

            'Disable Form TopMost  after close the form
            If Not Popupform.IsDisposed Then Popupform.TopMost = False

            'Close Progress Panel
            CloseProgressPanel(handle)

            ' Only forms that are still alive are re-enabled; ones closed while the dialog was
            ' open are skipped.
            For Each f In enabledForms.Where(Function(x) Not x.IsDisposed)
                f.Enabled = True
            Next
        End Try
    End Sub

    ''' <summary>
    ''' Shared overlay settings used by every ShowProgressPanel call.
    ''' </summary>
    Private ReadOnly options As New OverlayWindowOptions(False, False, Color.Black, Nothing, 0.5, Nothing, Nothing, Nothing, Nothing, Nothing, New Size(20, 20), Nothing, Nothing, Nothing, True)

    ''' <summary>
    ''' Show Process Bar
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShowProgressPanel(ByVal Currentform As Form) As IOverlaySplashScreenHandle
        ' Returns the overlay handle that CloseProgressPanel needs.
        Return SplashScreenManager.ShowOverlayForm(Currentform, options)
    End Function

    ''' <summary>
    ''' Close Process Bar
    ''' </summary>
    ''' <param name="handle"></param>
    ''' <remarks></remarks>
    Private Sub CloseProgressPanel(ByVal handle As IOverlaySplashScreenHandle)
        ' A Nothing handle, when the overlay was never shown, is skipped.
        If handle IsNot Nothing Then
            SplashScreenManager.CloseOverlayForm(handle)
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Starts the client-socket check as a task without waiting for it, then starts the local API
    ''' service when this terminal has a location mapping row.
    ''' </summary>
    Public Sub ClientSocketKeepAlive()

        Dim t As Task = New Task(AddressOf ProcessClientSocketChecKTrigger)
        t.Start()

        'POS API Setup
        Try
            Dim dt As DataTable = OpenSql("Select 1 from AcMagentoLocationAs where AcTerminalID = " + stQuotedStr(sTerminal))
            If dt.Rows.Count > 0 Then
                POSAPIKeepAlive()
            End If
        Catch ex As Exception
            InsertError(10001, "Error Starting O2O POS API", ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Starts the API service executable when no process with that name is running; errors are
    ''' logged silently as 10001.
    ''' </summary>
    Public Sub POSAPIKeepAlive()
        Dim bIsAPIRunning As Boolean = False
        Try
            Dim procList As Process() = Process.GetProcessesByName("TouchSeries_O2OAPI_ServiceStack")
            If procList.Length > 0 Then
                For Each RunningProc As Process In procList
                    If RunningProc.ProcessName = "TouchSeries_O2OAPI_ServiceStack" Then
                        bIsAPIRunning = True
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            bIsAPIRunning = False
            InsertError(10001, "Error Checking O2O POS API", ex.ToString)
        End Try

        If bIsAPIRunning = False Then
            Try
                Process.Start("C:\SmartAcc\TouchSeries O2OAPI\TouchSeries_O2OAPI_ServiceStack.exe")
            Catch ex As Exception
                InsertError(10001, "Error Starting O2O POS API", ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Awaits CheckTrigger only so it runs to completion; its result is discarded.
    ''' </summary>
    Public Async Sub ProcessClientSocketChecKTrigger()
        Dim bRes As Boolean = Await CheckTrigger()
    End Sub

    ''' <summary>
    ''' Keeps the sync client process alive. If any cash-sales sync log exists, the process is
    ''' killed when the newest entry is over an hour old. With no log, the remote server is asked
    ''' whether to restart. After a kill it waits 10 seconds, then starts the process when none is
    ''' running.
    ''' </summary>
    Public Async Function CheckTrigger() As Task(Of Boolean)
        Dim bIsRestartClientSocket, bIsKillProcess As Boolean

        Try
            'Local Trx Triggering
            Dim dtCS As DataTable = OpenSql("Select max(LogDateTime) as LastCashSalesSyncDateTime from AcClientSocketLog where LogTaskID = 'CashSales' ")
            ' MAX returns one row even with no log entries, its value then null, and a null reads
            ' as "".
            If dtCS.Rows(0)("LastCashSalesSyncDateTime").ToString <> "" Then
                bIsRestartClientSocket = True
                Dim dtLastSync As Date = CDate(dtCS.Rows(0)("LastCashSalesSyncDateTime"))
                ' A last entry 90 minutes ago is earlier than one hour ago, so the process is
                ' killed.
                If Now.AddHours(-1) > dtLastSync Then
                    bIsKillProcess = True
                End If
            End If

            'Remote Trx Triggering
            If Not bIsRestartClientSocket Then
                ' OpenRemoteSql returns Nothing on failure, which is checked before the row is
                ' read.
                Dim dtRestart As New DataTable
                dtRestart = OpenRemoteSql("Exec pfGetAcClientSocketSyncAsCashSalesTaskToRestart " + stQuotedStr(sMyClientSocketID))
                If Not dtRestart Is Nothing Then
                    If dtRestart.Rows(0)("IsRestartClientSocket").ToString = "Y" Then
                        bIsKillProcess = True
                    End If
                End If
            End If

            Dim procList As Process() = Process.GetProcessesByName("SmartIMSClientSocket")
            If bIsKillProcess Then
                For Each RunningProc As Process In procList
                    If RunningProc.ProcessName = "SmartIMSClientSocket" Then
                        RunningProc.Kill()
                        ' The 10-second pause gives the killed process time to exit before the
                        ' running check below.
                        Await Task.Delay(10000)
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            InsertError(10001, "Error Killing Client Socket", ex.ToString)

        End Try

        Dim bIsClientSocketRunning As Boolean = False

        Try
            Dim procLists As Process() = Process.GetProcessesByName("SmartIMSClientSocket")
            If procLists.Length > 0 Then
                For Each RunningProc As Process In procLists
                    If RunningProc.ProcessName = "SmartIMSClientSocket" Then
                        bIsClientSocketRunning = True
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            bIsClientSocketRunning = False
            InsertError(10001, "Error Checking Client Socket", ex.ToString)
        End Try

        ' Reached whether or not the kill step failed, so a missing process is started either way.
        If bIsClientSocketRunning = False Then
            Try
                Process.Start("C:\SmartAcc\GalsaRo Client Socket\SmartIMSClientSocket.exe")
            Catch ex As Exception
                InsertError(10001, "Error Starting Client Socket", ex.ToString)
            End Try
        End If
        Return True

    End Function

    ''' <summary>
    ''' Signals an immediate sync by writing "RUN" into a file named after the reference, in a
    ''' folder per task: "CashSales" with "CS001" writes CS001.syn in the CashSales folder. Unknown
    ''' tasks do nothing; errors are logged as 10100.
    ''' </summary>
    Public Sub GenTriggerInstantSync(ByVal SyncTask As String, ByVal RefNo As String)
        Try
            Dim sSyncFolderName As String = ""

            Select Case SyncTask
                Case "CashSales"
                    sSyncFolderName = "\CashSales\"
                Case "POSTerminalShift"
                    sSyncFolderName = "\POSTerminalShift\"
                Case Else
                    Exit Sub
            End Select

            Dim syncFolder As String = "C:\SmartAcc\GalsaRo Client Socket\SyncCommand" + sSyncFolderName
            Dim syncFile As String = RefNo + ".syn"

            If Not System.IO.Directory.Exists(syncFolder) Then
                System.IO.Directory.CreateDirectory(syncFolder)
            End If

            System.IO.File.WriteAllText(syncFolder + syncFile, "RUN")

        Catch ex As Exception
            InsertError(10100, " Error Creating Sync File ", "GenTriggerInstantSync() - " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Check if Xilnex Submit to cloud service is activated. If yes, return true
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsXilnexSubmitActive() As Boolean
        ' True when an active store exists and its outlet location mapping has at least one row;
        ' only the first active store is checked.
        Dim dtXilnex As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If dtXilnex.Rows.Count > 0 Then
            Dim dtOutlet As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " + stQuotedStr(dtXilnex.Rows(0)("AcXilnexStoreID").ToString) + "")
            If dtOutlet.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

End Module
