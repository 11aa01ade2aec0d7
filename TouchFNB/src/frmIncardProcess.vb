Imports System.IO

''' <summary>
''' Shows a failed InCard reply: the function in the title, the reply's Status and the reply itself.
''' </summary>
Public Class frmIncardProcess
    Public Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    ''' <summary>A JSON reply: Status in red, the reply's fields one a line below it.</summary>
    Public Sub ProcessJsonResult(ByVal sJsonResult As String)
        Try
            Dim reply As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(sJsonResult)
            ShowStatus(If(reply("Status"), "").ToString, String.Join(vbCrLf, reply.Properties.Where(Function(p) p.Name <> "Status").Select(Function(p) p.Name & " : " & p.Value.ToString)))
        Catch ex As Exception
            ShowStatus("FAIL", sJsonResult)
        End Try
    End Sub

    ''' <summary>An XML reply: the first table's first row is shown like a JSON reply.</summary>
    Public Sub ProcessResult(ByVal sXmlResult As String)
        Try
            Dim ds As New DataSet
            ds.ReadXml(New StringReader(sXmlResult))
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ShowStatus(If(ds.Tables(0).Columns.Contains("Status"), r("Status").ToString, ""), String.Join(vbCrLf, ds.Tables(0).Columns.Cast(Of DataColumn).Where(Function(c) c.ColumnName <> "Status").Select(Function(c) c.ColumnName & " : " & r(c).ToString)))
        Catch ex As Exception
            ShowStatus("FAIL", sXmlResult)
        End Try
    End Sub

    Private Sub ShowStatus(ByVal sStatus As String, ByVal sDetail As String)
        lblStatus.Text = sStatus
        lblStatus.ForeColor = Color.Red
        rtbMessage.Text = sDetail
        FuncLib.InsertError(99004, "InCard " & lblfunction.Text, sStatus & " " & sDetail)
        Application.DoEvents()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Dispose()
    End Sub

    Private Sub frmIncardProcess_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
