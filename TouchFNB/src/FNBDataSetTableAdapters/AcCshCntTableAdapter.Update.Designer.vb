Option Strict Off
Option Explicit On

Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCshCntTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal DocumentNo As String,  _
                    ByVal DocumentTime As Date,  _
                    ByVal CashierId As String,  _
                    ByVal Terminal As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal Qty100 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty50 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty10 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty5 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty2 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty1 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty05 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty02 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty01 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty005 As Global.System.Nullable(Of Integer),  _
                    ByVal Qty001 As Global.System.Nullable(Of Integer),  _
                    ByVal Amt100 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt005 As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt001 As Global.System.Nullable(Of Decimal),  _
                    ByVal CountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal OpeningAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal CashIn As Global.System.Nullable(Of Decimal),  _
                    ByVal CashOut As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalSales As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance As Global.System.Nullable(Of Decimal),  _
                    ByVal Amt20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Qty20 As Global.System.Nullable(Of Integer),  _
                    ByVal CashDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal CardDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal CardReceived As Global.System.Nullable(Of Decimal),  _
                    ByVal OtherDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal OtherReceived As Global.System.Nullable(Of Decimal),  _
                    ByVal SumCash As Global.System.Nullable(Of Decimal),  _
                    ByVal SumOther As Global.System.Nullable(Of Decimal),  _
                    ByVal CashReceived As Global.System.Nullable(Of Decimal),  _
                    ByVal StartDateTime As Global.System.Nullable(Of Date),  _
                    ByVal EndDateTime As Global.System.Nullable(Of Date),  _
                    ByVal BankChargesCash As Global.System.Nullable(Of Decimal),  _
                    ByVal Counter As String,  _
                    ByVal IsSync As String,  _
                    ByVal AmtVoucher As Global.System.Nullable(Of Decimal),  _
                    ByVal AmtCoupon As Global.System.Nullable(Of Decimal),  _
                    ByVal AmtCardMaster As Global.System.Nullable(Of Decimal),  _
                    ByVal AmtCardVisa As Global.System.Nullable(Of Decimal),  _
                    ByVal AmtCardOther As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalVoucher As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalCoupon As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalCardVisa As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalCardMaster As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalCardOther As Global.System.Nullable(Of Decimal),  _
                    ByVal NetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalCashCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Type As String,  _
                    ByVal IsClosed As String,  _
                    ByVal DefaultType As String,  _
                    ByVal CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal BankChargesCard As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalCardCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalOtherCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal PreviousDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal ShiftNo As String,  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_DocumentTime As Date,  _
                    ByVal Original_CashierId As String,  _
                    ByVal Original_Terminal As String,  _
                    ByVal Original_DocumentDate As Date,  _
                    ByVal Original_Qty100 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty50 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty05 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty02 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty01 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty005 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Qty001 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Amt100 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt05 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt02 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt01 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt005 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt001 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_OpeningAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CashIn As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CashOut As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalSales As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Amt20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Qty20 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CashDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CardDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CardReceived As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_OtherDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_OtherReceived As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SumCash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SumOther As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CashReceived As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StartDateTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_EndDateTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_BankChargesCash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Counter As String,  _
                    ByVal Original_IsSync As String,  _
                    ByVal Original_AmtVoucher As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AmtCoupon As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AmtCardMaster As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AmtCardVisa As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AmtCardOther As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalVoucher As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalCoupon As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalCardVisa As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalCardMaster As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalCardOther As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalCashCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Type As String,  _
                    ByVal Original_IsClosed As String,  _
                    ByVal Original_DefaultType As String,  _
                    ByVal Original_CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BankChargesCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalCardCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalOtherCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PreviousDeposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ShiftNo As String) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DocumentTime,Date)
            If (CashierId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CashierId,String)
            End If
            If (Terminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Terminal")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Terminal,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DocumentDate,Date)
            If (Qty100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Qty100.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Qty50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Qty50.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Qty10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Qty10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Qty5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Qty5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Qty2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Qty2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Qty1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Qty1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Qty05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Qty05.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Qty02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Qty02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Qty01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Qty01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Qty005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Qty005.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Qty001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Qty001.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Amt100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Amt100.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Amt50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Amt50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Amt10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Amt10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Amt5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Amt5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Amt2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Amt2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Amt1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Amt1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Amt05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Amt05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Amt02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Amt02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Amt01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Amt01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Amt005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Amt005.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Amt001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Amt001.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CountTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CountTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OpeningAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(OpeningAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CashIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CashIn.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CashOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CashOut.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TotalSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TotalSales.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Balance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Balance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Amt20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Amt20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Qty20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Qty20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CashDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CashDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (CardDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CardDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CardReceived.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CardReceived.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (OtherDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(OtherDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (OtherReceived.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(OtherReceived.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SumCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(SumCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SumOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SumOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CashReceived.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CashReceived.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (StartDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(StartDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (EndDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(EndDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (BankChargesCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(BankChargesCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Counter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Counter,String)
            End If
            If (IsSync Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(IsSync,String)
            End If
            If (AmtVoucher.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(AmtVoucher.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (AmtCoupon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(AmtCoupon.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (AmtCardMaster.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(AmtCardMaster.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (AmtCardVisa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(AmtCardVisa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (AmtCardOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(AmtCardOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TotalVoucher.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(TotalVoucher.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (TotalCoupon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(TotalCoupon.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TotalCardVisa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(TotalCardVisa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (TotalCardMaster.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TotalCardMaster.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TotalCardOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(TotalCardOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (NetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(NetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (TotalCashCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(TotalCashCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Type,String)
            End If
            If (IsClosed Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(IsClosed,String)
            End If
            If (DefaultType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DefaultType,String)
            End If
            If (CentBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(CentBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (BankChargesCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(BankChargesCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TotalCardCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(TotalCardCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (TotalOtherCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(TotalOtherCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DepositCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(DepositCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DepositCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(DepositCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (DepositOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(DepositOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PreviousDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PreviousDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ShiftNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ShiftNo,String)
            End If
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_DocumentTime,Date)
            If (Original_CashierId Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_CashierId,String)
            End If
            If (Original_Terminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Terminal")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Terminal,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_DocumentDate,Date)
            If (Original_Qty100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Qty100.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Qty50.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Qty10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Qty5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Qty2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Qty1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Qty05.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Qty02.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Qty01.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Qty005.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Qty001.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Amt100.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Amt50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Amt10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Amt5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Amt2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Amt1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Amt05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Amt02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Amt01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt005.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Amt005.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt001.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Amt001.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_CountTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_CountTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_OpeningAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_OpeningAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_CashIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_CashIn.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_CashOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_CashOut.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_TotalSales.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Balance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_Amt20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Amt20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_Qty20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Qty20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_CashDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_CashDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_CardDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_CardDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_CardReceived.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_CardReceived.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_OtherDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_OtherReceived.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_OtherReceived.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_SumCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_SumCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_SumOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_SumOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_CashReceived.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_CashReceived.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_StartDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_StartDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_EndDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_EndDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_BankChargesCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_BankChargesCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_Counter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Counter,String)
            End If
            If (Original_IsSync Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_IsSync,String)
            End If
            If (Original_AmtVoucher.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_AmtVoucher.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_AmtCoupon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_AmtCoupon.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_AmtCardMaster.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_AmtCardMaster.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_AmtCardVisa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_AmtCardVisa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_AmtCardOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_AmtCardOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalVoucher.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_TotalVoucher.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCoupon.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_TotalCoupon.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCardVisa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_TotalCardVisa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCardMaster.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_TotalCardMaster.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCardOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_TotalCardOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_NetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_NetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCashCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_TotalCashCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Type,String)
            End If
            If (Original_IsClosed Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_IsClosed,String)
            End If
            If (Original_DefaultType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_DefaultType,String)
            End If
            If (Original_CentBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_CentBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_BankChargesCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_BankChargesCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCardCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_TotalCardCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalOtherCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_TotalOtherCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_DepositCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_DepositCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_DepositOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_PreviousDeposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_PreviousDeposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_ShiftNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_ShiftNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
