''' <summary>
''' Common base of the screens that inherit it (card file, open and close counter, deposit void, online orders).
''' </summary>
Public Class frmBase
    Inherits DevExpress.XtraEditors.XtraForm
End Class
