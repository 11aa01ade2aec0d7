' Shows payment rows for frmMain's current BSAccsm document: frmPayment's in-memory AcCSMPayment
' table beside AccsmPaymentLog and AccsmPayment rows queried by DocumentNo. Load fills the three
' grids and starts Timer1, whose ticks repeat the fill.
Imports DevExpress.XtraEditors
Public Class frmDebugger
    Private Sub frmDebugger_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim r As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        dgAccsmPayment.DataSource = frmPayment.FNBDataSet.AcCSMPayment
        ' Single quotes in DocumentNo are doubled so the value stays inside the SQL literal, e.g.
        ' A'1 becomes 'A''1'.
        dgAccsmPaymentLog.DataSource = FuncLib.OpenSql("Select * from AccsmPaymentLog where documentno = '" & r.Item("DocumentNo").ToString.Replace("'", "''") & "'")
        dgAccsmPaymentdb.DataSource = FuncLib.OpenSql("Select * from AccsmPayment where documentno = '" & r.Item("DocumentNo").ToString.Replace("'", "''") & "'")
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Current is read again on every tick, so the grids follow whichever document frmMain has
    ''' selected.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim r As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        dgAccsmPayment.DataSource = frmPayment.FNBDataSet.AcCSMPayment
        dgAccsmPaymentLog.DataSource = FuncLib.OpenSql("Select * from AccsmPaymentLog where documentno = '" & r.Item("DocumentNo").ToString.Replace("'", "''") & "'")
        dgAccsmPaymentdb.DataSource = FuncLib.OpenSql("Select * from AccsmPayment where documentno = '" & r.Item("DocumentNo").ToString.Replace("'", "''") & "'")
    End Sub
End Class
