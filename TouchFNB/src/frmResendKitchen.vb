''' <summary>
''' Lets the user resend a bill's order to the kitchen, either to one chosen printer or through a
''' per-item dialog. Loading fills the printer list and hides entries without a printer name.
''' Confirming flips isPrint for that bill's lines on the selected printer to 'N', runs PrintMulti,
''' then sets them back to 'Y'.
''' </summary>
Public Class frmResendKitchen

    Private Sub frmResendKitchen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TAAcMultiPrinter.Fill(Me.FNBDataSet.AcMultiPrinter)
        BSAcMultiPrinter.Filter = "PrinterName<>''"
        btnSendAll.Visible = False
        Label2.Visible = False
        lblTableNo.Visible = False
    End Sub

    Private Sub btnSendAll_Click(sender As Object, e As EventArgs) Handles btnSendAll.Click
        'Send to All Printer

        Try

        Catch ex As Exception
            CatchError(50093, "Error Resend Order to Kitchen Printers", ex.Message, "")
        End Try
    End Sub


    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        Dim dr As DataRow
        Try
            ' With no printer listed, Current is Nothing and the error is shown below.
            dr = CType(BSAcMultiPrinter.Current, DataRowView).Row
            ' Only rows matching both the bill number shown in lblBillNo and the selected
            ' printer's Code are changed.
            ExecSQL("Update AcCSD Set isPrint = 'N' Where DocumentNo = " & stQuotedStr(lblBillNo.Text) &
                    " and Printer = " & stQuotedStr(dr("Code").ToString))
            PrintMulti(lblBillNo.Text)
            ' If PrintMulti throws, control jumps to the catch and these rows stay at 'N'.
            ExecSQL("Update AcCSD Set isPrint = 'Y' Where DocumentNo = " & stQuotedStr(lblBillNo.Text) &
                    " and Printer = " & stQuotedStr(dr("Code").ToString))
        Catch ex As Exception
            CatchError(50093, "Error Resend Order to Kitchen Printers", ex.Message, "")
        End Try

    End Sub

    Private Sub btnSelectDetail_Click(sender As Object, e As EventArgs) Handles btnSelectDetail.Click

        Dim nfrm As New frmResendKitchenByItem
        ' The item dialog receives the same bill number from lblBillNo.
        nfrm.sReceiptNo = lblBillNo.Text
        nfrm.ShowDialog()

    End Sub

End Class
