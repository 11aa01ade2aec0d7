Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCshCntTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
            Return Me.Update(Original_DocumentNo, DocumentTime, CashierId, Terminal, DocumentDate, Qty100, Qty50, Qty10, Qty5, Qty2, Qty1, Qty05, Qty02, Qty01, Qty005, Qty001, Amt100, Amt50, Amt10, Amt5, Amt2, Amt1, Amt05, Amt02, Amt01, Amt005, Amt001, CountTotal, OpeningAmt, CashIn, CashOut, TotalSales, Balance, Amt20, Qty20, CashDeposit, CardDeposit, CardReceived, OtherDeposit, OtherReceived, SumCash, SumOther, CashReceived, StartDateTime, EndDateTime, BankChargesCash, Counter, IsSync, AmtVoucher, AmtCoupon, AmtCardMaster, AmtCardVisa, AmtCardOther, TotalVoucher, TotalCoupon, TotalCardVisa, TotalCardMaster, TotalCardOther, NetTotal, TotalCashCollect, Type, IsClosed, DefaultType, CentBalance, BankChargesCard, TotalCardCollect, TotalOtherCollect, DepositCash, DepositCard, DepositOther, PreviousDeposit, ShiftNo, Original_DocumentNo, Original_DocumentTime, Original_CashierId, Original_Terminal, Original_DocumentDate, Original_Qty100, Original_Qty50, Original_Qty10, Original_Qty5, Original_Qty2, Original_Qty1, Original_Qty05, Original_Qty02, Original_Qty01, Original_Qty005, Original_Qty001, Original_Amt100, Original_Amt50, Original_Amt10, Original_Amt5, Original_Amt2, Original_Amt1, Original_Amt05, Original_Amt02, Original_Amt01, Original_Amt005, Original_Amt001, Original_CountTotal, Original_OpeningAmt, Original_CashIn, Original_CashOut, Original_TotalSales, Original_Balance, Original_Amt20, Original_Qty20, Original_CashDeposit, Original_CardDeposit, Original_CardReceived, Original_OtherDeposit, Original_OtherReceived, Original_SumCash, Original_SumOther, Original_CashReceived, Original_StartDateTime, Original_EndDateTime, Original_BankChargesCash, Original_Counter, Original_IsSync, Original_AmtVoucher, Original_AmtCoupon, Original_AmtCardMaster, Original_AmtCardVisa, Original_AmtCardOther, Original_TotalVoucher, Original_TotalCoupon, Original_TotalCardVisa, Original_TotalCardMaster, Original_TotalCardOther, Original_NetTotal, Original_TotalCashCollect, Original_Type, Original_IsClosed, Original_DefaultType, Original_CentBalance, Original_BankChargesCard, Original_TotalCardCollect, Original_TotalOtherCollect, Original_DepositCash, Original_DepositCard, Original_DepositOther, Original_PreviousDeposit, Original_ShiftNo)
        End Function
    End Class
    
End Namespace
