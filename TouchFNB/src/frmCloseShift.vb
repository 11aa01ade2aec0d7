Imports System.Data.SqlClient

''' <summary>
''' Closes the current shift while the counter stays open, then offers the cash count for it.
''' </summary>
Public Class frmCloseShift
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As New Panel
    Friend WithEvents Panel2 As New Panel
    Friend WithEvents lblTitle As New Label
    Friend WithEvents lblShift As New Label
    Friend WithEvents lblDateTime As New Label
    ''' <summary>
    ''' The Yes and No buttons sit on Panel2, below the Panel3 title bar.
    ''' </summary>
    Friend WithEvents btnYes As New DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNo As New DevExpress.XtraEditors.SimpleButton

    Sub New()
        Me.SuspendLayout()
        lblTitle.Text = "Close Shift"
        lblTitle.Font = New Font("Arial", 14.25!, FontStyle.Bold)
        lblTitle.ForeColor = Color.White
        lblTitle.SetBounds(12, 12, 360, 30)
        Panel3.BackColor = Color.FromArgb(11, 41, 101)
        Panel3.Controls.Add(lblTitle)
        Panel3.Dock = DockStyle.Top
        Panel3.Height = 54
        lblShift.Font = New Font("Arial", 12.0!, FontStyle.Bold)
        lblShift.SetBounds(20, 20, 400, 26)
        lblDateTime.Font = New Font("Arial", 12.0!)
        lblDateTime.SetBounds(20, 52, 400, 26)
        btnYes.Text = "Yes"
        btnYes.SetBounds(120, 100, 100, 50)
        btnNo.Text = "No"
        btnNo.SetBounds(230, 100, 100, 50)
        Panel2.Controls.AddRange({lblShift, lblDateTime, btnYes, btnNo})
        Panel2.Dock = DockStyle.Fill
        ' Panel2 is added before Panel3. The top-docked title bar therefore claims its 54 px strip
        ' first, and the fill panel takes only the rest.
        Me.Controls.Add(Panel2)
        Me.Controls.Add(Panel3)
        Me.ClientSize = New Size(450, 230)
        ' With no border there is no close box, so only Yes or No can dismiss the form.
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "frmCloseShift"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        If DefaultSetting.sSysTheme <> "Default" Then ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
    End Sub

    ''' <summary>
    ''' The text is filled on Shown, so it shows the shift number and time when the form appears.
    ''' </summary>
    Private Sub frmCloseShift_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        lblShift.Text = "Close Shift " & DefaultSetting.sCurrentShiftNo & "?"
        lblDateTime.Text = Date.Now.ToString
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        ' No leaves the shift untouched.
        Me.Dispose()
    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        ' Only a shift with status "O" is closed. Any other status just dismisses the form.
        If DefaultSetting.sShiftStatus <> "O" Then
            Me.Dispose()
            Exit Sub
        End If
        ' The shift number is read once. The SQL and the sync trigger both use it, whatever
        ' DefaultValue sets later.
        Dim sShiftNo As String = DefaultSetting.sCurrentShiftNo
        Try
            Using conn As New SqlConnection(frmLogin.ConnectionString)
                ' One batch runs two updates that share @User and @Time. The first closes the
                ' terminal's current shift. The second closes that shift's history row and sets
                ' IsSync to 'N'.
                Dim cmd As New SqlCommand("Update SysTerminalSetting Set sShiftStatus = 'C', ShiftCloseBy = @User, ShiftCloseTime = @Time Where Terminal = @Terminal " &
                    "Update SysTerminalCounterShiftHist Set IsSync = 'N', sShiftStatus = 'C', ShiftCloseBy = @User, ShiftCloseTime = @Time Where Terminal = @Terminal And ShiftNo = @ShiftNo", conn)
                cmd.Parameters.AddWithValue("@User", frmLogin.sCashier)
                ' Date.Now is taken once, so both tables get the same close time.
                cmd.Parameters.AddWithValue("@Time", Date.Now)
                cmd.Parameters.AddWithValue("@Terminal", DefaultSetting.sTerminal)
                cmd.Parameters.AddWithValue("@ShiftNo", sShiftNo)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            ' On failure the error is logged and the form stays open. The sync trigger, the
            ' settings reset and the cash-count offer are all skipped.
            CatchError(51003, "Fail to close the shift", ex.Message)
            Exit Sub
        End Try
        GenTriggerInstantSync("POSTerminalShift", sShiftNo)
        ' DefaultValue runs before SetCounterButton, so the counter buttons are redrawn after the
        ' settings are reset.
        DefaultSetting.DefaultValue()
        frmMain.SetCounterButton()
        If ShowConfirmDialog("Would you like to do Cash Count?") = DialogResult.Yes Then
            Using frmSysTerminalSetting As New frmCashCount
                frmSysTerminalSetting.bAutoClose = True
                ' TopMost is cleared so this form cannot stay above the cash count dialog.
                Me.TopMost = False
                frmSysTerminalSetting.ShowDialog()
            End Using
        End If
        ' The form is disposed whether or not a cash count was done.
        Me.Dispose()
    End Sub

End Class
