Imports System.Data.SqlClient

''' <summary>
''' Opens a new shift on an open counter: the shift number comes from the terminal's SHFT document
''' number, and the shift is written to SysTerminalSetting and SysTerminalCounterShiftHist.
''' </summary>
Public Class frmOpenShift
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As New Panel
    Friend WithEvents lblTitle As New Label
    Friend WithEvents PanelControl1 As New DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtInput As New DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnOK As New DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackSpace As New DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As New DevExpress.XtraEditors.SimpleButton

    Sub New()
        Me.SuspendLayout()
        lblTitle.Text = "Open Shift - Opening Amount"
        lblTitle.Font = New Font("Arial", 14.25!, FontStyle.Bold)
        lblTitle.ForeColor = Color.White
        lblTitle.SetBounds(12, 12, 360, 30)
        Panel3.BackColor = Color.FromArgb(11, 41, 101)
        Panel3.Controls.Add(lblTitle)
        Panel3.Dock = DockStyle.Top
        Panel3.Height = 54
        txtInput.Font = New Font("Arial", 18.0!)
        txtInput.SetBounds(12, 10, 356, 36)
        PanelControl1.Controls.Add(txtInput)
        Dim i As Integer = 0
        ' The eleven keys are laid out three per row, with i Mod 3 as the column and i \ 3 as the
        ' row. For example, "0" has i=9, which gives column 0, row 3, x=12 and y=56+3*62=242. "."
        ' has i=10, which gives x=102 and y=242.
        For Each sKey As String In {"7", "8", "9", "4", "5", "6", "1", "2", "3", "0", "."}
            Dim btn As New DevExpress.XtraEditors.SimpleButton With {.Text = sKey, .Font = New Font("Arial", 16.0!, FontStyle.Bold)}
            btn.SetBounds(12 + (i Mod 3) * 90, 56 + (i \ 3) * 62, 86, 58)
            AddHandler btn.Click, AddressOf btnKey_Click
            PanelControl1.Controls.Add(btn)
            i += 1
        Next
        ' Back, Close and OK form a fourth column at x=282, to the right of the keypad. OK is 120
        ' high, so it spans two key rows, from y=180 to 300.
        btnBackSpace.Text = "Back"
        btnBackSpace.SetBounds(282, 56, 86, 58)
        btnClear.Text = "Close"
        btnClear.SetBounds(282, 118, 86, 58)
        btnOK.Text = "OK"
        btnOK.SetBounds(282, 180, 86, 120)
        PanelControl1.Controls.AddRange({btnBackSpace, btnClear, btnOK})
        PanelControl1.Dock = DockStyle.Fill
        Me.Controls.Add(PanelControl1)
        Me.Controls.Add(Panel3)
        Me.ClientSize = New Size(380, 370)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "frmOpenShift"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        ' The theme is applied only after every control has been created, so all of them are
        ' restyled.
        If DefaultSetting.sSysTheme <> "Default" Then ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
    End Sub

    Private Sub frmOpenShift_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The box is prefilled with the default opening amount and fully selected, so the first
        ' key press replaces it instead of appending to it.
        txtInput.Text = DefaultSetting.fOpeningAmt.ToString
        txtInput.SelectAll()
        txtInput.Focus()
    End Sub

    Private Sub btnKey_Click(sender As Object, e As EventArgs)
        Dim sKey As String = CType(sender, DevExpress.XtraEditors.SimpleButton).Text
        ' When the whole text is selected, as it is right after Shown, a key press starts a new
        ' value rather than extending the old one.
        If txtInput.SelectionLength = Len(txtInput.Text) Then txtInput.Text = ""
        ' Only one decimal point is allowed, so a second "." is ignored.
        If sKey = "." And txtInput.Text.Contains(".") Then Exit Sub
        txtInput.Text &= sKey
    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click
        If Len(txtInput.Text) > 0 Then txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Close disposes the form without opening a shift or writing anything.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If txtInput.Text = "" Then Exit Sub
        ' The text is passed on unchanged; StartNewShift converts it to a number.
        StartNewShift(txtInput.Text)
    End Sub

    Public Sub StartNewShift(ByVal sOpenAmount As String)
        Dim sShiftNo As String = GetLastDocNo(DefaultSetting.sTerminal, "SHFT")
        ' If no shift number comes back, nothing is written and the form stays open.
        If sShiftNo Is Nothing Then Exit Sub
        Try
            Using conn As New SqlConnection(frmLogin.ConnectionString)
                ' One batch both marks the terminal's shift as open ('O') with the new number and
                ' user, and adds a history row with the opening amount and IsSync 'N'. Both
                ' statements share the same parameter values, including a single timestamp.
                Dim cmd As New SqlCommand("Update SysTerminalSetting Set sShiftStatus = 'O', CurrentShiftNo = @ShiftNo, ShiftOpenBy = @User, ShiftOpenTime = @Time Where Terminal = @Terminal " &
                    "Insert SysTerminalCounterShiftHist (ShiftNo, Terminal, sShiftStatus, ShiftOpenBy, ShiftOpenTime, ShiftOpenAmount, IsSync) Values (@ShiftNo, @Terminal, 'O', @User, @Time, @Amount, 'N')", conn)
                cmd.Parameters.AddWithValue("@ShiftNo", sShiftNo)
                cmd.Parameters.AddWithValue("@User", frmLogin.sCashier)
                cmd.Parameters.AddWithValue("@Time", Date.Now)
                cmd.Parameters.AddWithValue("@Terminal", DefaultSetting.sTerminal)
                ' Val reads only the leading numeric part of the text. For example, "150.50"
                ' becomes 150.5 and a lone "." becomes 0.
                cmd.Parameters.AddWithValue("@Amount", CDec(Val(sOpenAmount)))
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            ' On a database error the shift number is not advanced and the form stays open, so the
            ' user can retry.
            CatchError(51002, "Fail to open the shift", ex.Message)
            Exit Sub
        End Try
        ' The SHFT document number is advanced only after the batch has succeeded, so a failed
        ' attempt does not use up a shift number.
        UpdateLastDocNo(DefaultSetting.sTerminal, "SHFT")
        GenTriggerInstantSync("POSTerminalShift", sShiftNo)
        DefaultSetting.DefaultValue()
        ' Disposing the default frmMain instance and then calling Show makes VB create a fresh
        ' instance, which is built again from the just-reloaded DefaultSetting values.
        frmMain.Dispose()
        frmMain.Show()
        Me.Dispose()
    End Sub

End Class
