Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents btnDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
