' Styles a DevExpress status label from a status word, giving it a colour and a 14.25-point Tahoma
' font that is underlined only for failures.
Imports DevExpress.XtraEditors

Partial Public Class frmEInvoiceBuyerInfoFill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A new Font is built on every call, and the style is set on the passed label itself.
    ''' </summary>
    Public Sub SetFontTypeByStatus(sStatus As String, ByRef cControl As LabelControl)
        Select Case sStatus
            Case "Success"
                cControl.ForeColor = Color.LimeGreen
                cControl.Font = New Font("Tahoma", 14.25!, FontStyle.Regular)
                Exit Select
            ' "Failed" and "Error" get the same red underlined style.
            Case "Failed"
                cControl.ForeColor = Color.Red
                cControl.Font = New Font("Tahoma", 14.25!, FontStyle.Underline)
                Exit Select
            Case "Error"
                cControl.ForeColor = Color.Red
                cControl.Font = New Font("Tahoma", 14.25!, FontStyle.Underline)
                Exit Select
            ' Nothing or any unlisted word, such as "Pending", gets black regular text.
            Case Else
                cControl.ForeColor = Color.Black
                cControl.Font = New Font("Tahoma", 14.25!, FontStyle.Regular)
        End Select
    End Sub

End Class
