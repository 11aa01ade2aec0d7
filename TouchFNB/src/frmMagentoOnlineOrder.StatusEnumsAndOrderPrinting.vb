' Defines the order-status enumerations and the form's actions for printing, previewing and
' designing the Magento order report. All three actions go through DoPrintPreviewOrder, and each
' button passes a type code as a string. The routine reads the focused row of whichever grid
' belongs to the selected tab, S2S or W2S, and builds a pfRpMagentoOrder call for
' FuncLib.GenerateReport. Only a real print then updates the order's print log.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports SarawakPayAPI
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports Stimulsoft.Report
Imports BoostApiSDK
Imports System.Transactions
Imports System.Web
Imports DevExpress.XtraBars
Imports LalamoveAPI
Imports DevExpress.XtraTab

Partial Public Class frmMagentoOnlineOrder
    Inherits frmBase

#Region "Enumeration"
    ''' <summary>
    ''' With no explicit values, the members number 0 to 4 in declaration order, so New is 0 and
    ''' Cancelled is 4.
    ''' </summary>
    Enum OrderStatusEnum
        [New]
        Processing
        ReadyToCollect
        Completed
        Cancelled
    End Enum

    ''' <summary>
    ''' Every member is given its number, and the names keep their exact casing, so ToString returns
    ''' text such as ready_to_ship or Packing.
    ''' </summary>
    Private Enum MagentoOrderStatusEnum
        canceled = 0
        delivered = 1
        complete = 2
        processing = 3
        Packing = 4
        ready_to_ship = 5
        ready_to_collect = 6
        shipped = 7
    End Enum

    Enum RefreshDataEnum
        Manual
        Auto
    End Enum
    Enum O2OTypeEnum
        S2S
        W2S
    End Enum
#End Region


#Region "Order Preview, Print And Design"

    Private Sub btnOrderPreview_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOrderPreview.ItemClick
        DoPrintPreviewOrder("0")
    End Sub

    Private Sub btnOrderPrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOrderPrint.ItemClick
        DoPrintPreviewOrder("2")
    End Sub

    Private Sub btnPrintOrder_Click(sender As Object, e As EventArgs) Handles btnPrintOrder.Click
        DoPrintPreviewOrder("2")
    End Sub

    ''' <summary>
    ''' CInt converts strPrintType for GenerateReport, so it must be a numeric string; "2" also
    ''' triggers the print-log update.
    ''' </summary>
    Private Sub DoPrintPreviewOrder(strPrintType As String)
        Dim nOrderID = String.Empty
        Dim strMagento_Increment_ID = String.Empty
        If xtcMain.SelectedTabPage Is xtpS2S Then
            ' With an empty grid the increment ID stays empty, and print or preview stops below.
            If gvAcMagentoOrderMS2S.RowCount <> 0 Then
                nOrderID = gvAcMagentoOrderMS2S.GetFocusedRowCellValue("AcMagentoOrderMID").ToString
                strMagento_Increment_ID = gvAcMagentoOrderMS2S.GetFocusedRowCellValue("MG_Increment_ID").ToString
            End If
        Else
            If gvAcMagentoOrderMW2S.RowCount <> 0 Then
                nOrderID = gvAcMagentoOrderMW2S.GetFocusedRowCellValue("AcMagentoOrderMID").ToString
                strMagento_Increment_ID = gvAcMagentoOrderMW2S.GetFocusedRowCellValue("MG_Increment_ID").ToString
            End If
        End If

        ' Type "1" skips this empty-grid check. It reaches the report with whatever increment ID
        ' was read, which is empty for a grid with no rows.
        If strPrintType <> "1" AndAlso If(xtcMain.SelectedTabPage Is xtpS2S, gvAcMagentoOrderMS2S, gvAcMagentoOrderMW2S).RowCount = 0 Then Exit Sub
        Dim stb As New Text.StringBuilder
        ' The report query is a single text command: the stored procedure followed by the
        ' increment ID passed through FuncLib.stQuotedStr.
        stb.AppendFormat("Exec pfRpMagentoOrder {0}", FuncLib.stQuotedStr(strMagento_Increment_ID))
        FuncLib.GenerateReport(stb.ToString, "MagentoOrder", "MagentoOrder.mrt", CInt(strPrintType), "")
        ' Each print adds one to PrintCount on every row with that increment ID, for example 2
        ' becomes 3, and sets PrintBy to 'API'.
        If strPrintType = "2" Then
            Using SqlConnLogin As New Data.SqlClient.SqlConnection(frmLogin.ConnectionString)
                Try
                    SqlConnLogin.Open()
                    Using SqlCmdUpdatePrintLog As New SqlClient.SqlCommand("UPDATE AcMagentoOrderM SET PrintIsSuccess = 'Y', PrintCount = PrintCount + 1, PrintDate = GETDATE(), PrintBy = 'API', PrintLog = ''  WHERE MG_Increment_ID = @MG_Increment_ID", SqlConnLogin)
                        SqlCmdUpdatePrintLog.Parameters.AddWithValue("MG_Increment_ID", strMagento_Increment_ID)
                        SqlCmdUpdatePrintLog.CommandType = CommandType.Text
                        SqlCmdUpdatePrintLog.CommandTimeout = 1800
                        SqlCmdUpdatePrintLog.ExecuteNonQuery()
                    End Using
                Catch ex As Exception
                    ' The report has already been generated at this point, so a failed log update
                    ' only raises an error through CatchError.
                    FuncLib.CatchError(50000, "Error Update Print Log", ex.Message)
                Finally
                    SqlConnLogin.Close()
                End Try
            End Using
        End If
    End Sub

#End Region

#Region "ClearColumnsFilter"

    Private Sub DoClearGridViewColumnFilter_S2S()
        gvAcMagentoOrderMS2S.ClearColumnsFilter()
    End Sub

    Private Sub DoClearGridViewColumnFilter_W2S()
        gvAcMagentoOrderMW2S.ClearColumnsFilter()
    End Sub

#End Region

    Private Sub btnPreviewOrder_Click(sender As Object, e As EventArgs)
        DoPrintPreviewOrder("0")
    End Sub

    Private Sub btnDesignOrder_Click(sender As Object, e As EventArgs)
        DoPrintPreviewOrder("1")
    End Sub

    ''' <summary>
    ''' The exchange-scan dialog opens first; this form is disposed only if frmMain.BSAccsD holds at
    ''' least one item afterwards.
    ''' </summary>
    Private Sub btnOnlineRefund_Click(sender As Object, e As EventArgs)
        FuncLib.ShowDialogWithSplash(Me, frmMagentoOnlineExchangeScan)
        If frmMain.BSAccsD.Count > 0 Then
            MyBase.Dispose()
        End If
    End Sub

End Class
