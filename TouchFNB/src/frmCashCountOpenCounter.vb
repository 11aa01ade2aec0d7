' Lets a cashier count the drawer when a counter opens, one denomination row at a time, and saves
' that count. Load fills a dataset table with one row for each active cash-count type, in display
' order, under a single document number. The keypad builds a quantity in txtInput, OK writes it to
' the current grid row and moves to the next row, and the grid's cell edits use the same row
' arithmetic. Both paths then re-add every row's QtyValue into txtCountTotal. Save writes a master
' row and the detail rows under that document number, then passes the total back to
' frmOpenCounter.
Imports DevExpress.Data.Helpers
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Public Class frmCashCountOpenCounter

    ''' <summary>
    ''' Holds the control that last lost focus, set by the quantity textbox Leave handler.
    ''' </summary>
    Friend ctrCurr As Control
    ''' <summary>
    ''' Becomes True once the terminal's document counter has been advanced by a save attempt on
    ''' this form, so a retry clears rows already written instead of advancing the counter again.
    ''' </summary>
    Private bDocNoUpdated As Boolean = False
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's BindingSource drops a DataMember that the form's own DataSet only holds once its
        ' initialisation ends, so the binding is named again here.
        BSCashCountOpenCounter.DataMember = AcCshCntOpenCounterD.TableName
        ' The table is emptied before it is filled, so only the rows built by LoadData are shown.
        dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD").Clear()
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim dtTemp As New DataTable
        Dim dr As DataRow
        Dim newRow As DataRow
        Dim i As Integer = 1
        ' Each active type becomes one row, with ItemNo counting up from 1 in DisplaySeq order,
        ' and Qty and QtyValue starting at 0.
        For Each dr In OpenSql("SELECT AcCashCountTypeCode AS Code, AcCashCountTypeDesc AS Description, CashCountValue AS Value FROM AcCashCountType Where Active = 'Y' Order by DisplaySeq ").Rows
            newRow = dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD").NewRow
            newRow("DocumentNo") = GetLastDocNo(sTerminal, "CNTOC")
            newRow("ItemNo") = i
            newRow("Description") = dr("Description")
            newRow("Value") = dr("Value")
            newRow("Qty") = 0
            newRow("QtyValue") = 0
            newRow("Code") = dr("Code")
            dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD").Rows.Add(newRow)
            i += 1
        Next
        ' The opening total is read from the SumQtyValue column of the first row, not summed in
        ' code.
        txtCountTotal.Text = dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD").Rows(0).Item("SumQtyValue").ToString
    End Sub

    ''' <summary>
    ''' Every digit button and the dot button share this handler and append their own caption, so
    ''' pressing 1, 2 and the dot gives "12.".
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, _
    btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        Dim input As SimpleButton
        input = CType(sender, SimpleButton)
        txtInput.Text = txtInput.Text & input.Text
    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    btnBackSpace.Click
        ' Drops the last character. Mid is 1-based, so "125" becomes "12", and an empty box is
        ' left alone.
        If Len(txtInput.Text) > 0 Then
            txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    btnClear.Click
        txtInput.Text = ""
    End Sub

    ''' <summary>
    ''' An emptied quantity box is put back to "0", and the shown total is reset.
    ''' </summary>
    Private Sub txtQty100_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtQty As TextBox
        txtQty = CType(sender, TextBox)
        If txtQty.Text = "" Then txtQty.Text = "0"
        txtCountTotal.Text = "0"
    End Sub

    Private Sub txtQty100_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim txtQty As TextBox
        txtQty = CType(sender, TextBox)
        ' CheckIsNumeric replaces the typed text before Validated runs.
        txtQty.Text = CheckIsNumeric(txtQty.Text)
    End Sub

    Private Sub txtQty100_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ctrCurr = CType(sender, Control)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim dr As DataRow = Nothing
        Try
            ' A blank entry is taken as a count of zero.
            If String.IsNullOrWhiteSpace(txtInput.Text) Then txtInput.Text = "0"

            ' The value goes to the row the binding source is on, which is the row selected in the
            ' grid.
            dr = CType(BSCashCountOpenCounter.Current, DataRowView).Row
            dr.BeginEdit()
            dr("Qty") = txtInput.Text

            ' A type with Value 0 keeps the entered amount as its QtyValue. Otherwise QtyValue is
            ' Qty times Value, so Qty 3 and Value 50 give "150.00" through FormatNumber's two
            ' decimals.
            If dr("Value") = 0 Then
                dr("QtyValue") = FormatNumber(CDbl(dr("Qty"))).ToString

            Else
                dr("QtyValue") = FormatNumber(CDbl(dr("Qty") * dr("Value"))).ToString
            End If

            txtInput.Text = ""
            dr.EndEdit()
            ' Moving to the next row lets the cashier key the denominations in sequence without
            ' touching the grid.
            BSCashCountOpenCounter.MoveNext()

            If dsCashCountOpenCounter.Tables.Contains("AcCshCntOpenCounterD") Then

                Dim table As DataTable = dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD")

                Dim totalQtyValue As Decimal = 0

                ' The total is rebuilt from every row each time. QtyValues of "150.00" and "20.00"
                ' give 170, and a text that cannot be parsed is left out of the sum.
                For Each row As DataRow In table.Rows

                    If Not IsDBNull(row("QtyValue")) AndAlso Not String.IsNullOrWhiteSpace(row("QtyValue").ToString()) Then

                        Try
                            totalQtyValue += Decimal.Parse(row("QtyValue").ToString())
                        Catch ex As FormatException

                            Debug.WriteLine("Unable to parse QtyValue: " & ex.Message)
                        End Try
                    End If
                Next
                txtCountTotal.Text = totalQtyValue.ToString()
            End If
        Catch ex As Exception
            ' A failed conversion undoes the partial edit, so the row keeps its earlier Qty and
            ' QtyValue.
            If dr IsNot Nothing Then dr.CancelEdit()
            txtInput.Text = ""
            ShowWaitDialog("Please enter a valid number.", True, "")
        End Try
    End Sub

    Private Sub gvCashCount_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvCashCount.CellValueChanged

        Dim dr As DataRow = CType(BSCashCountOpenCounter.Current, DataRowView).Row
        dr.BeginEdit()
        Try
            ' A Qty that is not numeric, such as an emptied cell, is set to 0 before the row value
            ' is worked out.
            If Not IsNumeric(dr("Qty")) Then
                dr("Qty") = 0
            End If

            ' Uses the same Qty-by-Value rule as the OK button.
            If dr("Value") = 0 Then
                dr("QtyValue") = FormatNumber(CDbl(dr("Qty"))).ToString

            Else
                dr("QtyValue") = FormatNumber(CDbl(dr("Qty") * dr("Value"))).ToString
            End If
        Catch ex As Exception
            ShowWaitDialog("Please Fill in the Empty field.", True, "")
        End Try
        dr.EndEdit()

        If dsCashCountOpenCounter.Tables.Contains("AcCshCntOpenCounterD") Then
            Dim table As DataTable = dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD")

            Dim totalQtyValue As Decimal = 0

            For Each row As DataRow In table.Rows
                If Not IsDBNull(row("QtyValue")) AndAlso Not String.IsNullOrWhiteSpace(row("QtyValue").ToString()) Then

                    Try
                        totalQtyValue += Decimal.Parse(row("QtyValue").ToString())
                    Catch ex As FormatException

                        Debug.WriteLine("Unable to parse QtyValue: " & ex.Message)
                    End Try
                End If
            Next
            txtCountTotal.Text = totalQtyValue.ToString()
        End If

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim t As Double

        ' Saving needs a total that parses as a number, so a blank or non-numeric txtCountTotal
        ' stops the save here.
        If Double.TryParse(txtCountTotal.Text, t) = False Then
            ShowWaitDialog("Nothing to insert!", True, "")
            Exit Sub
        End If

        Dim dr As DataRow
        Dim newDocNo As Object

        Dim sql As String = String.Format("SELECT LastNumber FROM sysdocno WHERE Terminal = '{0}' AND DocumentType = '{1}'", Replace(sTerminal, "'", "''"), "CNTOC")
        For Each dr In OpenSql(sql).Rows
            newDocNo = Convert.ToInt32(dr("LastNumber")) + 1
        Next

        Dim DocumentNo As String
        ' The document number comes from the first detail row, which LoadData stamped on every
        ' row.
        DocumentNo = dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD").Rows(0).Item("documentNo").ToString

        Try
            ' On the first attempt the document counter is advanced. On a retry after a failure,
            ' rows already saved under this number are deleted first so that they are not inserted
            ' twice.
            If bDocNoUpdated Then
                Dim cmdDelete As New SqlClient.SqlCommand("DELETE FROM AcCshCntOpenCounterD WHERE DocumentNo = @DocumentNo; DELETE FROM AcCshCntOpenCounterM WHERE DocumentNo = @DocumentNo", frmLogin.conn)
                cmdDelete.Parameters.AddWithValue("@DocumentNo", DocumentNo)
                If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
                cmdDelete.ExecuteNonQuery()
                frmLogin.conn.Close()
            Else
                UpdateLastDocNo(sTerminal, "CNTOC")
                bDocNoUpdated = True
            End If

            ' The master row stores the total with the current time, and the current date with its
            ' time cut off, and is marked as not yet synced.
            ExecSQL("INSERT INTO AcCshCntOpenCounterM (CountTotal, DocumentNo, DocumentTime, DocumentDate, IsSync, CashierId) VALUES (" & stQuotedStr(t) & ", " & stQuotedStr(DocumentNo) & ", GETDATE(), " & _
                    "CONVERT(datetime, CONVERT(varchar, GETDATE(), 101)), 'N' , '" & Replace(frmLogin.sCashier, "'", "''") & "'); ")

            ' Every grid row is written as a detail line, including rows whose Qty is still 0.
            For Each objDR As DataRow In dsCashCountOpenCounter.Tables("AcCshCntOpenCounterD").Rows
                Dim sQuery As String = "INSERT INTO AcCshCntOpenCounterD (DocumentNo, Value, Qty, QtyValue, Description, ItemNo, Code) VALUES ('" & _
               Replace(objDR("DocumentNo").ToString, "'", "''") & "', '" & Replace(objDR("Value").ToString, "'", "''") & "'," & _
               " '" & Replace(objDR("Qty").ToString, "'", "''") & "', '" & Replace(objDR("QtyValue").ToString, "'", "''") & "', '" & _
               Replace(objDR("Description").ToString, "'", "''") & "', '" & Replace(objDR("ItemNo").ToString, "'", "''") & "', '" & Replace(objDR("Code").ToString, "'", "''") & "'" & ")"
                ExecSQL(sQuery)
            Next
            ShowWaitDialog("Record Updated Successfully", True, "")
            ' The saved total goes back to the open-counter form as its input before this form
            ' closes.
            frmOpenCounter.txtInput.Text = t.ToString
            Me.Close()
        Catch ex As Exception
            ShowWaitDialog("Unsuccessfully", True, "")
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closes the form without saving anything entered.
        MyBase.Dispose()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        MyBase.Dispose()
    End Sub

End Class
