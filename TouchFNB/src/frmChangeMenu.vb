Imports System.Data.SqlClient

''' <summary>
''' Picks the menu this terminal sells from; the sales screen then shows its categories.
''' </summary>
Public Class frmChangeMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The list shows each menu's Description but yields its Code as SelectedValue, because of the
    ''' DisplayMember and ValueMember set in the constructor.
    ''' </summary>
    Friend WithEvents lstMenu As New ListBox
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnCancel As New Button

    Sub New()
        lstMenu.Font = New Font("Arial", 14.0!)
        lstMenu.SetBounds(12, 12, 360, 260)
        ' These two names must match the columns chosen by the Load query. The query selects Code
        ' and Description from AcPosMenu.
        lstMenu.DisplayMember = "Description"
        lstMenu.ValueMember = "Code"
        btnOK.Text = "OK"
        btnOK.SetBounds(172, 284, 96, 44)
        btnCancel.Text = "Cancel"
        ' Cancel closes the dialog by its DialogResult alone, so nothing is saved and the caller's
        ' ShowDialog returns Cancel.
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.SetBounds(276, 284, 96, 44)
        Me.Controls.AddRange({lstMenu, btnOK, btnCancel})
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.ClientSize = New Size(384, 340)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Name = "frmChangeMenu"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Change Menu"
    End Sub

    Private Sub frmChangeMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lstMenu.DataSource = OpenSql("Select Code, Description From AcPosMenu Order By Code")
        ' The list starts on the menu this terminal uses now.
        lstMenu.SelectedValue = DefaultSetting.sMenu
    End Sub

    ''' <summary>
    ''' A double-click on a menu works the same as pressing OK.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, lstMenu.DoubleClick
        ' With nothing selected, nothing is saved and the dialog stays open.
        If lstMenu.SelectedValue Is Nothing Then Exit Sub
        Dim sMenu As String = lstMenu.SelectedValue.ToString
        ' The terminal row is updated before DefaultSetting.sMenu changes. If the update throws,
        ' the in-memory menu stays as it was.
        Using conn As New SqlConnection(frmLogin.ConnectionString)
            Dim cmd As New SqlCommand("Update SysTerminalSetting Set Menu = @Menu Where Terminal = @Terminal", conn)
            cmd.Parameters.AddWithValue("@Menu", sMenu)
            cmd.Parameters.AddWithValue("@Terminal", DefaultSetting.sTerminal)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
        DefaultSetting.sMenu = sMenu
        frmMain.btnModifier.Text = "1"
        ' This rebuilds frmMain's category buttons for the new menu. It then runs the first
        ' category's click handler, so the sales screen moves off the old menu at once.
        frmMain.SetCategoryMenu(sMenu, 1)
        frmMain.btnCat1_Click(frmMain.btnCat1, e)
        ' OK tells the caller of ShowDialog that the menu changed.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
