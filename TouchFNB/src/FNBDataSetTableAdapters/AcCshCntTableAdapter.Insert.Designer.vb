Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCshCntTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DocumentNo As String, ByVal DocumentTime As Date, ByVal CashierId As String, ByVal Terminal As String, ByVal DocumentDate As Date, ByVal Qty100 As Global.System.Nullable(Of Integer), ByVal Qty50 As Global.System.Nullable(Of Integer), ByVal Qty10 As Global.System.Nullable(Of Integer), ByVal Qty5 As Global.System.Nullable(Of Integer), ByVal Qty2 As Global.System.Nullable(Of Integer), ByVal Qty1 As Global.System.Nullable(Of Integer), ByVal Qty05 As Global.System.Nullable(Of Integer), ByVal Qty02 As Global.System.Nullable(Of Integer), ByVal Qty01 As Global.System.Nullable(Of Integer), ByVal Qty005 As Global.System.Nullable(Of Integer), ByVal Qty001 As Global.System.Nullable(Of Integer), ByVal Amt100 As Global.System.Nullable(Of Decimal), ByVal Amt50 As Global.System.Nullable(Of Decimal), ByVal Amt10 As Global.System.Nullable(Of Decimal), ByVal Amt5 As Global.System.Nullable(Of Decimal), ByVal Amt2 As Global.System.Nullable(Of Decimal), ByVal Amt1 As Global.System.Nullable(Of Decimal), ByVal Amt05 As Global.System.Nullable(Of Decimal), ByVal Amt02 As Global.System.Nullable(Of Decimal), ByVal Amt01 As Global.System.Nullable(Of Decimal), ByVal Amt005 As Global.System.Nullable(Of Decimal), ByVal Amt001 As Global.System.Nullable(Of Decimal), ByVal CountTotal As Global.System.Nullable(Of Decimal), ByVal OpeningAmt As Global.System.Nullable(Of Decimal), ByVal CashIn As Global.System.Nullable(Of Decimal), ByVal CashOut As Global.System.Nullable(Of Decimal), ByVal TotalSales As Global.System.Nullable(Of Decimal), ByVal Balance As Global.System.Nullable(Of Decimal), ByVal Amt20 As Global.System.Nullable(Of Decimal), ByVal Qty20 As Global.System.Nullable(Of Integer), ByVal CashDeposit As Global.System.Nullable(Of Decimal), ByVal CardDeposit As Global.System.Nullable(Of Decimal), ByVal CardReceived As Global.System.Nullable(Of Decimal), ByVal OtherDeposit As Global.System.Nullable(Of Decimal), ByVal OtherReceived As Global.System.Nullable(Of Decimal), ByVal SumCash As Global.System.Nullable(Of Decimal), ByVal SumOther As Global.System.Nullable(Of Decimal), ByVal CashReceived As Global.System.Nullable(Of Decimal), ByVal StartDateTime As Global.System.Nullable(Of Date), ByVal EndDateTime As Global.System.Nullable(Of Date), ByVal BankChargesCash As Global.System.Nullable(Of Decimal), ByVal Counter As String, ByVal IsSync As String, ByVal AmtVoucher As Global.System.Nullable(Of Decimal), ByVal AmtCoupon As Global.System.Nullable(Of Decimal), ByVal AmtCardMaster As Global.System.Nullable(Of Decimal), ByVal AmtCardVisa As Global.System.Nullable(Of Decimal), ByVal AmtCardOther As Global.System.Nullable(Of Decimal), ByVal TotalVoucher As Global.System.Nullable(Of Decimal), ByVal TotalCoupon As Global.System.Nullable(Of Decimal), ByVal TotalCardVisa As Global.System.Nullable(Of Decimal), ByVal TotalCardMaster As Global.System.Nullable(Of Decimal), ByVal TotalCardOther As Global.System.Nullable(Of Decimal), ByVal NetTotal As Global.System.Nullable(Of Decimal), ByVal TotalCashCollect As Global.System.Nullable(Of Decimal), ByVal Type As String, ByVal IsClosed As String, ByVal DefaultType As String, ByVal CentBalance As Global.System.Nullable(Of Decimal), ByVal BankChargesCard As Global.System.Nullable(Of Decimal), ByVal TotalCardCollect As Global.System.Nullable(Of Decimal), ByVal TotalOtherCollect As Global.System.Nullable(Of Decimal), ByVal DepositCash As Global.System.Nullable(Of Decimal), ByVal DepositCard As Global.System.Nullable(Of Decimal), ByVal DepositOther As Global.System.Nullable(Of Decimal), ByVal PreviousDeposit As Global.System.Nullable(Of Decimal), ByVal ShiftNo As String) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(DocumentTime,Date)
            If (CashierId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CashierId,String)
            End If
            If (Terminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Terminal")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(DocumentDate,Date)
            If (Qty100.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Qty100.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Qty50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Qty50.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Qty10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Qty10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Qty5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Qty5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Qty2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Qty2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Qty1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Qty1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Qty05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Qty05.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Qty02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Qty02.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Qty01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Qty01.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Qty005.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Qty005.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Qty001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Qty001.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Amt100.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Amt100.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Amt50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Amt50.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Amt10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Amt10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Amt5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Amt5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Amt2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Amt2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Amt1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Amt1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Amt05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Amt05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Amt02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Amt02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Amt01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Amt01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Amt005.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Amt005.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Amt001.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Amt001.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CountTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CountTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OpeningAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(OpeningAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CashIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CashIn.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CashOut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CashOut.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TotalSales.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(TotalSales.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Balance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Balance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Amt20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Amt20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Qty20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Qty20.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CashDeposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CashDeposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (CardDeposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CardDeposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CardReceived.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CardReceived.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (OtherDeposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(OtherDeposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (OtherReceived.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(OtherReceived.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SumCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SumCash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SumOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SumOther.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CashReceived.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CashReceived.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (StartDateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(StartDateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (EndDateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(EndDateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (BankChargesCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(BankChargesCash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Counter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Counter,String)
            End If
            If (IsSync Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(IsSync,String)
            End If
            If (AmtVoucher.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(AmtVoucher.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (AmtCoupon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(AmtCoupon.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (AmtCardMaster.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(AmtCardMaster.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (AmtCardVisa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(AmtCardVisa.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (AmtCardOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(AmtCardOther.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TotalVoucher.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TotalVoucher.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (TotalCoupon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TotalCoupon.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TotalCardVisa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(TotalCardVisa.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (TotalCardMaster.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(TotalCardMaster.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TotalCardOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(TotalCardOther.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (NetTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(NetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (TotalCashCollect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(TotalCashCollect.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Type,String)
            End If
            If (IsClosed Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(IsClosed,String)
            End If
            If (DefaultType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DefaultType,String)
            End If
            If (CentBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(CentBalance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (BankChargesCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(BankChargesCard.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TotalCardCollect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(TotalCardCollect.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (TotalOtherCollect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(TotalOtherCollect.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DepositCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DepositCash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DepositCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(DepositCard.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (DepositOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(DepositOther.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PreviousDeposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PreviousDeposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ShiftNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ShiftNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
