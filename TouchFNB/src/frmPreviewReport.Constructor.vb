Imports DevComponents.DotNetBar
Imports TouchFNB.Master
Imports DevExpress.XtraEditors

Partial Public Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The list is created along with the form, so it starts out empty rather than Nothing.
    ''' </summary>
    Private drConnectionSuccessList As New List(Of DataRow)

    ''' <summary>
    ''' InitializeComponent must come first because it creates the controls that the theme is
    ''' applied to. LoadCustomTheme runs for any sSysTheme value other than "Default" and is skipped
    ''' only for that value.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()

    End Sub

End Class
