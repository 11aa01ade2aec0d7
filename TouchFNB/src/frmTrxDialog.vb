''' <summary>
''' The message box that ShowTrxDialog opens: frmDialog's layout and theme under its own name.
''' </summary>
Public Class frmTrxDialog
    Inherits frmDialog

    Sub New()
        Me.Name = "frmTrxDialog"
    End Sub

End Class
