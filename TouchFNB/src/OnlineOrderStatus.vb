Imports System.Data.SqlClient

''' <summary>
''' The local side of an online order's status change: AcCSM.OrderStatus and one AcOnlineSalesHist
''' row per order and status. An order turned to self pickup keeps DeliveryType SelfPickup and is
''' marked IsConvertFromExpressDelivery, so its refund leaves the shipping item out.
''' </summary>
Public Module OnlineOrderStatus
    Public Sub UpdateLocalOrderStatus(documentNo As String, onlineOrderId As String, status As String)
        Dim toSelfPickup = status = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ToSelfPickup.ToString
        Dim sql = If(toSelfPickup,
            "UPDATE AcSolvaDexOnlineOrder SET DeliveryType = @selfPickup, IsConvertFromExpressDelivery = 'Y' WHERE AcSolvaDexOnlineOrderID = @doc;" &
            "UPDATE AcCSM SET OrderStatus = @new WHERE DocumentNo = @doc;",
            "UPDATE AcCSM SET OrderStatus = @status WHERE DocumentNo = @doc;") &
            "INSERT INTO AcOnlineSalesHist (AcOnlineSalesHistMID, DocumentNo, SolvaDexOrderID, OrderStatus, EditDate, EditBy, CreateBy, CreateDate) " &
            "SELECT NEWID(), @doc, @orderId, @status, GETDATE(), @user, @user, GETDATE() " &
            "WHERE NOT EXISTS (SELECT 1 FROM AcOnlineSalesHist WHERE SolvaDexOrderID = @orderId AND OrderStatus = @status)"
        Using cmd As New SqlCommand(sql, frmLogin.conn)
            cmd.Parameters.AddWithValue("@doc", documentNo)
            cmd.Parameters.AddWithValue("@orderId", onlineOrderId)
            cmd.Parameters.AddWithValue("@status", status)
            cmd.Parameters.AddWithValue("@selfPickup", SmartGivadoOnlineOrderList.OrderTypeOption.SelfPickup.ToString)
            cmd.Parameters.AddWithValue("@new", SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.NEW.ToString)
            cmd.Parameters.AddWithValue("@user", If(frmLogin.sCashier, ""))
            Try
                If frmLogin.conn.State <> ConnectionState.Open Then frmLogin.conn.Open()
                cmd.ExecuteNonQuery()
            Catch ex As SqlException
                CatchError(50075, "Error Update Order Status", ex.Message)
            Finally
                frmLogin.conn.Close()
            End Try
        End Using
    End Sub
End Module
