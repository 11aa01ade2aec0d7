Imports Newtonsoft.Json

''' <summary>
''' Shows the InCard host's answer to a member request that did not complete: the function asked
''' for, the status and the host's message (XML or JSON answer).
''' </summary>
Public Class frmIncardProcess
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelControl1 As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Top, .Height = 60}
    Friend WithEvents PictureBox1 As New PictureBox With {.Dock = DockStyle.Left, .Width = 120, .BackgroundImageLayout = ImageLayout.Zoom}
    Friend WithEvents lblfunction As New Label With {.Dock = DockStyle.Fill, .Font = New Font("Tahoma", 12, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleLeft}
    Friend WithEvents Panel3 As New Panel With {.Dock = DockStyle.Top, .Height = 40}
    Friend WithEvents lblStatus As New Label With {.Dock = DockStyle.Fill, .Font = New Font("Tahoma", 12, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleCenter}
    Friend WithEvents Panel5 As New Panel With {.Dock = DockStyle.Bottom, .Height = 50}
    Friend WithEvents btnOK As New Button With {.Text = "OK", .Width = 90, .Height = 36, .Left = 10, .Top = 7, .DialogResult = DialogResult.OK}
    Friend WithEvents rtbMessage As New RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True}

    Public Sub New()
        Name = "frmIncardProcess"
        Text = "INCard"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(420, 300)
        PanelControl1.Controls.AddRange(New Control() {lblfunction, PictureBox1})
        Panel3.Controls.Add(lblStatus)
        Panel5.Controls.Add(btnOK)
        Controls.AddRange(New Control() {rtbMessage, Panel3, PanelControl1, Panel5})
    End Sub

    ''' <summary>An XML answer: its status and message fields.</summary>
    Public Sub ProcessResult(ByVal result As String)
        Try
            Dim ds As New DataSet()
            ds.ReadXml(New IO.StringReader(result))
            ShowAnswer(ds.Tables(0).Rows(0)("Status").ToString, If(ds.Tables(0).Columns.Contains("Message"), ds.Tables(0).Rows(0)("Message").ToString, result))
        Catch ex As Exception
            ShowAnswer("FAILED", result)
        End Try
    End Sub

    ''' <summary>A JSON answer: its Status and Message.</summary>
    Public Sub ProcessJsonResult(ByVal result As String)
        Try
            Dim json As Object = JsonConvert.DeserializeObject(result)
            ShowAnswer(json("Status").ToString, If(json("Message") Is Nothing, result, json("Message").ToString))
        Catch ex As Exception
            ShowAnswer("FAILED", result)
        End Try
    End Sub

    Private Sub ShowAnswer(ByVal status As String, ByVal message As String)
        lblStatus.Text = status
        lblStatus.ForeColor = If(status = "COMPLETE" Or status = "BALANCE", Color.Green, Color.Red)
        rtbMessage.Text = message
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub
End Class
