' Extends the form's partial class with two public string properties that callers can set and
' read.
Imports SmartAccLibrary.SmartAcc
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient


Partial Public Class frmGivadoOnlineOrderAdjustItem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both auto-implemented properties start as Nothing until assigned.
    ''' </summary>
    Public Property sReceiptNo As String
    Public Property sOnlineOrderID As String

End Class
