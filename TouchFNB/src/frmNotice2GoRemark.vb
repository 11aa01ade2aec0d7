''' <summary>
''' Modal remark prompt. ShowRemarkInput seeds sRemark, the Shown handler copies it into the text
''' box, and OK saves the edit; without OK, the seeded text is returned.
''' </summary>
Public Class frmNotice2GoRemark

    Public sRemark As String = ""
    Public Function ShowRemarkInput(sDescription As String) As String
        sRemark = sDescription
        Me.ShowDialog()
        Return sRemark
    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        sRemark = txtRemark.Text
        Me.Close()
    End Sub

    Private Sub frmNotice2GoRemark_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtRemark.Text = sRemark

    End Sub
End Class
