''' <summary>
''' The warning box that ShowTrxWarningDialog opens: frmDialog's layout with the text in red.
''' </summary>
Public Class frmTrxWarningDialog
    Inherits frmDialog

    Sub New()
        Me.Name = "frmTrxWarningDialog"
        lblText.ForeColor = Color.Red
    End Sub

End Class
