' Edits the quantity and trade-in flag of the current row of frmMain.BSAccsD through a touch
' keypad, the keyboard or a linked weighing scale. Accepted input from every source goes through
' btnOK_Click, which validates it and writes UomQty and IsTradeIn back to the row. When a scale is
' linked and IsOpenQuantity is "Y", frmQty_Shown either polls an ACLAS scale once through ACLASDLL
' or opens a serial port. That port's DataReceived handler passes each line to DoUpdate on the UI
' thread. WeighingComOpen gates those reads and is cleared, together with the port, when the form
' closes.
Imports System.Text

Public Class frmQty
    ''' <summary>
    ''' Set in frmQty_Load from the binding source's current row; btnOK_Click and
    ''' chkTradeIn_CheckStateChanged read it, so they rely on Load having run first.
    ''' </summary>
    Public dRow As DataRow
    ''' <summary>
    ''' Set True only when this form opens the serial port itself; DataReceived ignores incoming
    ''' data while it is False.
    ''' </summary>
    Public WeighingComOpen As Boolean
    ''' <summary>
    ''' Written on the serial port's thread and read by DoUpdate on the UI thread after BeginInvoke.
    ''' </summary>
    Public WeighingReadBuffer As String
    ''' <summary>
    ''' Only the value "Y" enables the scale path in frmQty_Shown; this class never assigns it.
    ''' </summary>
    Public IsOpenQuantity As String

    ''' <summary>
    ''' Counts consecutive read failures across DataReceived and DoUpdate; either resets it on
    ''' success.
    ''' </summary>
    Dim iErrorCount As Integer = 0
    Private sendorinfo As ACLASDLL.SensorInfo
    Private is1Info As ACLASDLL.IS1Info

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()

    End Sub

    Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        plTradeIn.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        plNumber.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOK.BackgroundImage = My.Resources.A5Greenbox112x180
        btnBackSpace.BackgroundImage = My.Resources.graybox112x180
    End Sub

    ''' <summary>
    ''' Shared handler for every keypad key; the key's caption is appended to the input.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, _
                                                                    btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click, btnNegative.Click
        Dim BS As DevExpress.XtraEditors.SimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)
        ' Code 46 is the dot, so the dot key appends nothing and keypad entries stay whole
        ' numbers.
        If Asc(BS.Text) = 46 Then
            Exit Sub
        ElseIf txtInput.Text.Contains("-") And Asc(BS.Text) = 45 Then
            Exit Sub
        ElseIf txtInput.TextLength > 0 And Asc(BS.Text) = 45 Then
            Exit Sub
        Else
            txtInput.Text &= BS.Text
        End If
    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackSpace.Click
        If Len(txtInput.Text) > 0 Then
            ' Keeps all but the last character, so "12" becomes "1".
            txtInput.Text = Mid(txtInput.Text, 1, Len((txtInput.Text)) - 1)
        End If
    End Sub

    ''' <summary>
    ''' Empty input closes without touching the row. Text that is no number, such as a lone minus
    ''' sign, is refused.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click


        If txtInput.Text = "" Then
            Me.Close()
            Exit Sub
        ElseIf Not IsNumeric(txtInput.Text) Then
            ShowWaitDialog("Invalid Quantity.", True, "")
            txtInput.Focus()
            Exit Sub
        ElseIf CDec(txtInput.Text) = 0 Then
            ShowWaitDialog("Not Allow Zero Quantity", True, "")
            Exit Sub
        ElseIf CDec(txtInput.Text) < 0 Then
            ' A negative quantity needs access right "10059"; without it the press does nothing.
            If CheckUserAccess("10059") = False Then Exit Sub
        End If

        If CDec(txtInput.Text) <> stRound((CDec(txtInput.Text)), 4) Then
            ShowWaitDialog("Invalid Quantity. Only Allow Quantity with 4 Decimal Place.", True, "")
            txtInput.Focus()
            Exit Sub
        ElseIf CDec(txtInput.Text) > 1000000 Then
            ShowWaitDialog("Invalid Quantity. Only Allow Quantity Up to 1 Million.", True, "")
            txtInput.Focus()
            Exit Sub
        ElseIf chkTradeIn.Checked = True And CDec(txtInput.Text) >= 0 Then
            ShowWaitDialog("Invalid Quantity.Trade In Item Quantity must Less Than 0.", True, "")
            txtInput.Focus()
            Exit Sub
        End If

        ' The decimal rule applies only when the setting is "Y" and the row carries a barcode.
        If DefaultSetting.IsNotAllowDecimalQty = "Y" And dRow("Barcode") <> "" Then 'IsNotAllowDecimalQty control

            ' Any value with a fractional part, such as 2.5, differs from its 0-place rounding and
            ' triggers the stock lookup.
            If CDec(txtInput.Text) <> stRound(CDec(txtInput.Text), 0) Then
                Dim dtUOM As DataTable = OpenSql("Select IsWeightItem,StockIsOpenQuantity From AcStkall Where Barcode = " & stQuotedStr(CStr(dRow("Barcode"))))
                If dtUOM.Rows.Count > 0 Then
                    ' Decimals are refused only for items that are neither weight items nor
                    ' open-quantity items; if no stock row matches, the decimal is accepted.
                    If dtUOM.Rows(0)("IsWeightItem") = "N" And dtUOM.Rows(0)("StockIsOpenQuantity") = "N" Then 'IsWeightItem=N and StockIsOpenQuantity=N 
                        ShowWaitDialog("Invalid Quantity. Not Allow Quantity with Decimal Place.", True, "")
                        txtInput.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If

        Try
            ' With an empty binding source nothing is written and the form stays open.
            If frmMain.BSAccsD.Count > 0 Then

                If DefaultSetting.sDisAllowStkZero = "Y" And CDec(txtInput.Text) = 0 Then
                    ShowWaitDialog("Stock Quantity Cannot be Zero.", True, "")
                Else
                    ' BeginEdit and EndEdit commit UomQty and IsTradeIn to the row together.
                    dRow.BeginEdit()
                    dRow("UomQty") = CDec(txtInput.Text)
                    If chkTradeIn.Checked = True Then
                        dRow("IsTradeIn") = "Y"
                    Else
                        dRow("IsTradeIn") = "N"
                    End If
                    dRow.EndEdit()
                End If
                ' The form closes before the incomplete-sales table is updated, so that update
                ' sees the committed row.
                Call Me.Close()

                If DefaultSetting.sKeepIncompleteSales = "Y" Then
                    frmMain.UpdateAcCSDCheckTable()
                End If
            End If

        Catch ex As Exception
            CatchError(50082, "Error Setting Quantity.", ex.Message)
        End Try

    End Sub

    Private Sub frmQty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtInput.Text = ""
        ' Takes the row behind the binding source's current item; the cast throws if there is no
        ' current item.
        dRow = CType(frmMain.BSAccsD.Current, System.Data.DataRowView).Row
        If DefaultSetting.sIsAllowTradeIn = "Y" Then plTradeIn.Visible = True
        ' An existing trade-in line opens with its quantity filled in. Checking the box raises
        ' CheckStateChanged, which can uncheck it again if the row has a discount.
        If dRow("IsTradeIn") = "Y" Then
            txtInput.Text = CDbl(dRow("UomQty"))
            chkTradeIn.Checked = True
        Else
            chkTradeIn.Checked = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
        ' Mirrors the keypad rules for typed keys: dots are blocked, a minus is allowed once and
        ' only at caret position 0, and other non-digits are blocked except backspace.
        If Asc(e.KeyChar) = 46 Then
            e.Handled = True
        ElseIf txtInput.Text.Contains("-") And Asc(e.KeyChar) = 45 Then
            e.Handled = True
        ElseIf txtInput.SelectionStart <> 0 And Asc(e.KeyChar) = 45 Then
            e.Handled = True
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then

            If Asc(e.KeyChar) <> Keys.Back Then 'allow backspace
                If Asc(e.KeyChar) <> 45 Then '-
                    If Asc(e.KeyChar) <> 46 Then '.
                        e.Handled = True
                    End If
                End If
            End If

        End If
    End Sub

    Private Sub txtInput_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtInput.Validating
        ' When focus leaves the box, its text is replaced by CheckIsNumeric's result.
        txtInput.Text = CheckIsNumeric(txtInput.Text)
    End Sub


    Private Sub frmQty_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Every showing starts with manual entry enabled; the scale path below disables it so the
        ' quantity comes from the scale.
        txtInput.Focus()
        plNumber.Enabled = True
        plTradeIn.Enabled = True
        SetButtonEnable(True)

        If DefaultSetting.sWeighingIsLinked = "Y" And IsOpenQuantity = "Y" Then

            Try
                SetButtonEnable(False)
                ' The ACLAS model is read once, synchronously. Other models deliver data later
                ' through the DataReceived event.
                If DefaultSetting.sWeighingModel = "ACLAS-OS2X" Then
                    OpenAclasModel()
                Else
                    WeighingMachinePort.PortName = DefaultSetting.sWeighingComPortName
                    ' WeighingComOpen is set only when this call opens the port, so an
                    ' already-open port is not read by this form.
                    If WeighingMachinePort.IsOpen = False Then
                        WeighingMachinePort.Open()
                        WeighingComOpen = True
                    End If
                End If

            Catch ex As Exception
                CatchError(50004, "Error Connecting Weighing Machine", ex.Message)
                ' On a connection error, manual entry is restored so the quantity can still be
                ' typed.
                SetButtonEnable(True)
            End Try

        End If
    End Sub

    Private Sub chkTradeIn_CheckStateChanged(sender As Object, e As EventArgs) Handles chkTradeIn.CheckStateChanged
        If chkTradeIn.Checked Then
            ' Trade-in is refused while the row has a discount. Unchecking raises this event again
            ' but does nothing, since that branch needs Checked.
            If CDec(dRow("Discount")) <> 0 Then
                ShowWaitDialog("Trade In Item Not Allow Discount. Please Clear the Item Discount Value", True, "")
                chkTradeIn.Checked = False
                Exit Sub
            End If

            ' Forces a negative quantity: empty, "-", "0" or "4" become "-1", while "-3" is kept.
            If txtInput.Text <> "" AndAlso txtInput.Text <> "-" Then
                If CDec(txtInput.Text) >= 0 Then
                    txtInput.Text = "-1"
                End If
            Else
                txtInput.Text = "-1"
            End If
        End If
    End Sub

    Private Sub WeighingMachinePort_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles WeighingMachinePort.DataReceived

        If WeighingComOpen = True Then
            Try
                ' read data from serial port
                WeighingReadBuffer = WeighingMachinePort.ReadLine()
                ' Controls may only be touched on the UI thread. BeginInvoke queues DoUpdate there
                ' without blocking the serial thread.
                Me.BeginInvoke(New EventHandler(AddressOf DoUpdate))
                iErrorCount = 0 'successfully reading port
            Catch ex As Exception
                iErrorCount += 1
                ' An error is reported only from the third consecutive failure on, so an
                ' occasional bad read passes silently.
                If (iErrorCount >= 3) Then
                    CatchError(50018, "Error Weighing Machine Reading Record.", ex.Message)
                End If

            End Try
        End If

    End Sub

    Private Sub WeighingMachinePort_ErrorReceived(sender As Object, e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles WeighingMachinePort.ErrorReceived
        CatchError(50018, "Error Weighing Machine.", "Error in WeighingMachinePort_ErrorReceived")
    End Sub

    Public Sub DoUpdate(sender As Object, e As EventArgs)
        ' Update the display with the weight read from the scale
        Try
            ' The settings give 1-based, inclusive character positions: From 3 and To 8 become
            ' Substring(2, 6), which is characters 3 through 8.
            txtInput.Text = WeighingReadBuffer.Substring(DefaultSetting.fWeighingDigitPositionFrom - 1, (DefaultSetting.fWeighingDigitPositionTo - DefaultSetting.fWeighingDigitPositionFrom) + 1)
            ' A positive weight is submitted at once through the OK button, so it passes the same
            ' validation as typed input.
            If CDec(txtInput.Text) > 0 Then
                btnOK.PerformClick()
            End If

            iErrorCount = 0 'successfully reading record.

        Catch ex As Exception
            iErrorCount += 1
            If (iErrorCount >= 3) Then
                CatchError(50088, "Error Weighing Machine Reading Record.", ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmQty_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The port is closed however the form was closed, including Cancel and after OK.
        Me.WeighingMachinePort.Close()
        WeighingComOpen = False
    End Sub


    ''' <summary>
    ''' OK, Cancel and the trade-in checkbox are not switched, so they stay usable while the scale
    ''' is active.
    ''' </summary>
    Private Sub SetButtonEnable(ByVal bEnable As Boolean)
        btn0.Enabled = bEnable
        btn1.Enabled = bEnable
        btn2.Enabled = bEnable
        btn3.Enabled = bEnable
        btn4.Enabled = bEnable
        btn5.Enabled = bEnable
        btn6.Enabled = bEnable
        btn7.Enabled = bEnable
        btn8.Enabled = bEnable
        btn9.Enabled = bEnable
        btnDot.Enabled = bEnable
        btnNegative.Enabled = bEnable
        btnBackSpace.Enabled = bEnable
        txtInput.Enabled = bEnable
    End Sub

    Private Sub OpenAclasModel()

        ' The ACLAS connection always uses 9600 baud.
        Dim iBaud As Integer = 9600
        Dim rtn As Boolean = ACLASDLL.__Open(DefaultSetting.sWeighingComPortName, iBaud) 'Connect to Aclas Machine
        Dim sWeight As New StringBuilder(256)
        Dim bWeightRead As Boolean = ACLASDLL.__GetWeightEx(sWeight) 'Get Item Weight
        ' The connection is closed right after one reading, and each retry opens it again.
        ACLASDLL.__Close() 'Close After Get Weight

        If bWeightRead = True And sWeight.ToString <> "" Then
            Dim dQty As Decimal = ACLASDLL.ParseQty(sWeight.ToString) 'Get Item Weight By Valid Digit
            ' A zero weight offers a retry, which calls this method again. Answering no cancels
            ' the form.
            If dQty = 0 Then
                If ShowConfirmDialog("Item Weight is 0, Please click YES to  Retry") = DialogResult.Yes Then
                    OpenAclasModel()
                Else
                    btnCancel.PerformClick()
                End If
            Else
                ' A nonzero weight is submitted through OK, where the 4-decimal, 1-million and
                ' trade-in rules still apply.
                txtInput.Text = dQty
                btnOK.PerformClick()
            End If
        Else
            ShowWaitDialog("Failed to get Item Weight.", True, "")
        End If
    End Sub

End Class
