''' <summary>
''' Asks for a user's password (or swiped card) with a keypad, for an access-right check.
''' CurrentPassword holds a user code when the user was identified another way.
''' </summary>
Public Class frmPassword
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown clears this to "", so any value set before the form is displayed is lost at that
    ''' point.
    ''' </summary>
    Public Property CurrentPassword As String = ""

    Friend WithEvents Label2 As New Label
    Friend WithEvents txtPassword As New TextBox
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnBackSpace As New Button
    Friend WithEvents btnCancel As New Button
    Private pnlKeys As New FlowLayoutPanel

    Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the theme reaches the controls built there; the
        ' "Default" theme keeps those colours.
        If DefaultSetting.sSysTheme <> "Default" Then ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
    End Sub

    Private Sub frmPassword_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        CurrentPassword = ""
        txtPassword.Text = ""
        txtPassword.Focus()
    End Sub

    ''' <summary>
    ''' Attached to each digit key with AddHandler in InitializeComponent, which is why it has no
    ''' Handles clause.
    ''' </summary>
    Private Sub btnKey_Click(sender As Object, e As EventArgs)
        txtPassword.Text &= CType(sender, Button).Text
        txtPassword.Focus()
    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click
        ' The length check keeps Substring from getting a length of -1 on an empty box.
        If txtPassword.Text.Length > 0 Then txtPassword.Text = txtPassword.Text.Substring(0, txtPassword.Text.Length - 1)
        txtPassword.Focus()
    End Sub

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Label2.Text = "Password"
        Label2.Font = New Font("Arial", 14.25!, FontStyle.Bold)
        Label2.ForeColor = Color.White
        Label2.SetBounds(12, 10, 300, 30)
        txtPassword.Name = "txtPassword"
        txtPassword.PasswordChar = "*"c
        txtPassword.Font = New Font("Arial", 18.0!)
        txtPassword.SetBounds(12, 45, 300, 35)
        pnlKeys.SetBounds(12, 90, 306, 250)
        For Each sKey As String In {"7", "8", "9", "4", "5", "6", "1", "2", "3", "0"}
            Dim btn As New Button With {.Text = sKey, .Size = New Size(96, 56), .Font = New Font("Arial", 16.0!, FontStyle.Bold), .BackColor = Color.White}
            AddHandler btn.Click, AddressOf btnKey_Click
            pnlKeys.Controls.Add(btn)
        Next
        btnBackSpace.Name = "btnBackSpace"
        btnBackSpace.Text = "<"
        btnBackSpace.Size = New Size(96, 56)
        btnBackSpace.BackColor = Color.White
        btnBackSpace.BackgroundImageLayout = ImageLayout.Stretch
        pnlKeys.Controls.Add(btnBackSpace)
        btnOK.Name = "btnOK"
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        btnOK.Size = New Size(96, 56)
        btnOK.BackColor = Color.White
        btnOK.BackgroundImageLayout = ImageLayout.Stretch
        pnlKeys.Controls.Add(btnOK)
        btnCancel.Text = "Cancel"
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.SetBounds(12, 345, 300, 40)
        btnCancel.BackColor = Color.White
        Me.Controls.AddRange({Label2, txtPassword, pnlKeys, btnCancel})
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.BackColor = Color.FromArgb(11, 41, 101)
        Me.ClientSize = New Size(330, 395)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "frmPassword"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

End Class
