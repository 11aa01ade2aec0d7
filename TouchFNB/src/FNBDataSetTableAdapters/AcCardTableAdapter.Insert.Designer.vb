Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCardTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert( _
                    ByVal Code As String,  _
                    ByVal Name As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal Address3 As String,  _
                    ByVal Address4 As String,  _
                    ByVal Area As String,  _
                    ByVal Tel2 As String,  _
                    ByVal Tel1 As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal Race As String,  _
                    ByVal DOB As Global.System.Nullable(Of Date),  _
                    ByVal Occupation As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal IncomeCode As String,  _
                    ByVal Gender As String,  _
                    ByVal Name1 As String,  _
                    ByVal HandPhone As String,  _
                    ByVal Contact1 As String,  _
                    ByVal Contact2 As String,  _
                    ByVal AllowExceed As String,  _
                    ByVal IsMember As String,  _
                    ByVal IsNew As String,  _
                    ByVal ICNo As String,  _
                    ByVal MemberNo As String,  _
                    ByVal PointMethod As String,  _
                    ByVal PriceCode As Global.System.Nullable(Of Integer),  _
                    ByVal JoinDate As Global.System.Nullable(Of Date),  _
                    ByVal ExpireDate As Global.System.Nullable(Of Date),  _
                    ByVal MarriageDate As Global.System.Nullable(Of Date),  _
                    ByVal PointBal1 As Global.System.Nullable(Of Decimal),  _
                    ByVal PointBal2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Notes As String,  _
                    ByVal Active As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Global.System.Nullable(Of Date),  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Global.System.Nullable(Of Date),  _
                    ByVal SalesPerson As String,  _
                    ByVal CustomerDiscount1 As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerDiscount2 As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerDiscount3 As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerDiscount4 As Global.System.Nullable(Of Decimal),  _
                    ByVal CardGroup As String,  _
                    ByVal CardGroupDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal IsCardGroupDisc As String,  _
                    ByVal IsSync As String,  _
                    ByVal Interest As String,  _
                    ByVal GSTCode As String,  _
                    ByVal IsAllowCreditSalesForPOS As String,  _
                    ByVal BusinessRegisterNumber As String,  _
                    ByVal AcStockPriceBookMID As String,  _
                    ByVal IsOptInEReceipt As String,  _
                    ByVal Salutation As String,  _
                    ByVal LastName As String) As Integer
            If (Code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Code")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Code,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Name,String)
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Address1,String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Address2,String)
            End If
            If (Address3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Address3,String)
            End If
            If (Address4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Address4,String)
            End If
            If (Area Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Area,String)
            End If
            If (Tel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tel2,String)
            End If
            If (Tel1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tel1,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Fax,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Email,String)
            End If
            If (Race Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Race,String)
            End If
            If (DOB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DOB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Occupation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Occupation,String)
            End If
            If (MaritalStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MaritalStatus,String)
            End If
            If (IncomeCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IncomeCode,String)
            End If
            If (Gender Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Gender,String)
            End If
            If (Name1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Name1,String)
            End If
            If (HandPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(HandPhone,String)
            End If
            If (Contact1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Contact1,String)
            End If
            If (Contact2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Contact2,String)
            End If
            If (AllowExceed Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AllowExceed,String)
            End If
            If (IsMember Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(IsMember,String)
            End If
            If (IsNew Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(IsNew,String)
            End If
            If (ICNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ICNo,String)
            End If
            If (MemberNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MemberNo,String)
            End If
            If (PointMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PointMethod,String)
            End If
            If (PriceCode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PriceCode.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (JoinDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(JoinDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ExpireDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ExpireDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (MarriageDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MarriageDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PointBal1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PointBal1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PointBal2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PointBal2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Notes,String)
            End If
            If (Active Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Active,String)
            End If
            If (CreateBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CreateBy,String)
            End If
            If (CreateDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CreateDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (EditBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(EditBy,String)
            End If
            If (EditDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(EditDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SalesPerson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(SalesPerson,String)
            End If
            If (CustomerDiscount1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(CustomerDiscount1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (CustomerDiscount2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(CustomerDiscount2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CustomerDiscount3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CustomerDiscount3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (CustomerDiscount4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(CustomerDiscount4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (CardGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CardGroup,String)
            End If
            If (CardGroupDiscValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(CardGroupDiscValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (IsCardGroupDisc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(IsCardGroupDisc,String)
            End If
            If (IsSync Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(IsSync,String)
            End If
            If (Interest Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Interest,String)
            End If
            If (GSTCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(GSTCode,String)
            End If
            If (IsAllowCreditSalesForPOS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(IsAllowCreditSalesForPOS,String)
            End If
            If (BusinessRegisterNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(BusinessRegisterNumber,String)
            End If
            If (AcStockPriceBookMID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(AcStockPriceBookMID,String)
            End If
            If (IsOptInEReceipt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsOptInEReceipt")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(IsOptInEReceipt,String)
            End If
            If (Salutation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Salutation,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(LastName,String)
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
