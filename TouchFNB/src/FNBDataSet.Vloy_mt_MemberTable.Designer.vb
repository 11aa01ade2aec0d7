Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Vloy_mt_MemberDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vloy_mt_MemberRow)

        Private columnMemberCode As Global.System.Data.DataColumn

        Private columnMemberName As Global.System.Data.DataColumn

        Private columnMemberTitleCode As Global.System.Data.DataColumn

        Private columnAge As Global.System.Data.DataColumn

        Private columnICNew As Global.System.Data.DataColumn

        Private columnICOld As Global.System.Data.DataColumn

        Private columnDOB As Global.System.Data.DataColumn

        Private columnSex As Global.System.Data.DataColumn

        Private columnRace As Global.System.Data.DataColumn

        Private columnReligionCode As Global.System.Data.DataColumn

        Private columnMaritalStatus As Global.System.Data.DataColumn

        Private columnWeddingAnniversary As Global.System.Data.DataColumn

        Private columnTelNo As Global.System.Data.DataColumn

        Private columnFaxNo As Global.System.Data.DataColumn

        Private columnHpNo As Global.System.Data.DataColumn

        Private columnWebsite As Global.System.Data.DataColumn

        Private columnEmailAdd As Global.System.Data.DataColumn

        Private columnResidentAdd1 As Global.System.Data.DataColumn

        Private columnResidentAdd2 As Global.System.Data.DataColumn

        Private columnResidentAdd3 As Global.System.Data.DataColumn

        Private columnResidentAdd4 As Global.System.Data.DataColumn

        Private columnCardNo As Global.System.Data.DataColumn

        Private columnCardName As Global.System.Data.DataColumn

        Private columnCardTypeCode As Global.System.Data.DataColumn

        Private columnMemberStatusCode As Global.System.Data.DataColumn

        Private columnRedemptionType As Global.System.Data.DataColumn

        Private columnNonActive As Global.System.Data.DataColumn

        Private columnJoinDate As Global.System.Data.DataColumn

        Private columnExpireDate As Global.System.Data.DataColumn

        Private columnCancellationDate As Global.System.Data.DataColumn

        Private columnRemark1 As Global.System.Data.DataColumn

        Private columnRemark2 As Global.System.Data.DataColumn

        Private columnRemark3 As Global.System.Data.DataColumn

        Private columnBalancePoint As Global.System.Data.DataColumn

        Private columnReason As Global.System.Data.DataColumn

        Private columnCurrentPoint As Global.System.Data.DataColumn

        Private columnPassportNo As Global.System.Data.DataColumn

        Private columnCountryCode As Global.System.Data.DataColumn

        Private columnNationCode As Global.System.Data.DataColumn

        Private columnMifareType As Global.System.Data.DataColumn

        Private columnPointLastUpdate As Global.System.Data.DataColumn

        Private columnMStatus As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public ReadOnly Property NationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public ReadOnly Property MifareTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMifareType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public ReadOnly Property PointLastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointLastUpdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public ReadOnly Property MStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vloy_mt_MemberRow
            Get
                Return CType(Me.Rows(index), Vloy_mt_MemberRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Event Vloy_mt_MemberRowChanging As Vloy_mt_MemberRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Event Vloy_mt_MemberRowChanged As Vloy_mt_MemberRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Event Vloy_mt_MemberRowDeleting As Vloy_mt_MemberRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Event Vloy_mt_MemberRowDeleted As Vloy_mt_MemberRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Sub AddVloy_mt_MemberRow(ByVal row As Vloy_mt_MemberRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Function AddVloy_mt_MemberRow( _
                    ByVal MemberCode As String, _
                    ByVal MemberName As String, _
                    ByVal MemberTitleCode As String, _
                    ByVal Age As Integer, _
                    ByVal ICNew As String, _
                    ByVal ICOld As String, _
                    ByVal DOB As Date, _
                    ByVal Sex As String, _
                    ByVal Race As String, _
                    ByVal ReligionCode As String, _
                    ByVal MaritalStatus As String, _
                    ByVal WeddingAnniversary As Date, _
                    ByVal TelNo As String, _
                    ByVal FaxNo As String, _
                    ByVal HpNo As String, _
                    ByVal Website As String, _
                    ByVal EmailAdd As String, _
                    ByVal ResidentAdd1 As String, _
                    ByVal ResidentAdd2 As String, _
                    ByVal ResidentAdd3 As String, _
                    ByVal ResidentAdd4 As String, _
                    ByVal CardNo As String, _
                    ByVal CardName As String, _
                    ByVal CardTypeCode As String, _
                    ByVal MemberStatusCode As String, _
                    ByVal RedemptionType As Integer, _
                    ByVal NonActive As Boolean, _
                    ByVal JoinDate As Date, _
                    ByVal ExpireDate As Date, _
                    ByVal CancellationDate As Date, _
                    ByVal Remark1 As String, _
                    ByVal Remark2 As String, _
                    ByVal Remark3 As String, _
                    ByVal BalancePoint As Decimal, _
                    ByVal Reason As String, _
                    ByVal CurrentPoint As Decimal, _
                    ByVal PassportNo As String, _
                    ByVal CountryCode As String, _
                    ByVal NationCode As String, _
                    ByVal MifareType As Boolean, _
                    ByVal PointLastUpdate As Date, _
                    ByVal MStatus As Short) As Vloy_mt_MemberRow
            Dim rowVloy_mt_MemberRow As Vloy_mt_MemberRow = CType(Me.NewRow, Vloy_mt_MemberRow)
            Dim columnValuesArray() As Object = New Object() {MemberCode, MemberName, MemberTitleCode, Age, ICNew, ICOld, DOB, Sex, Race, ReligionCode, MaritalStatus, WeddingAnniversary, TelNo, FaxNo, HpNo, Website, EmailAdd, ResidentAdd1, ResidentAdd2, ResidentAdd3, ResidentAdd4, CardNo, CardName, CardTypeCode, MemberStatusCode, RedemptionType, NonActive, JoinDate, ExpireDate, CancellationDate, Remark1, Remark2, Remark3, BalancePoint, Reason, CurrentPoint, PassportNo, CountryCode, NationCode, MifareType, PointLastUpdate, MStatus}
            rowVloy_mt_MemberRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVloy_mt_MemberRow)
            Return rowVloy_mt_MemberRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function FindByMemberCode(ByVal MemberCode As String) As Vloy_mt_MemberRow
            Return CType(Me.Rows.Find(New Object() {MemberCode}), Vloy_mt_MemberRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vloy_mt_MemberDataTable = CType(MyBase.Clone, Vloy_mt_MemberDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vloy_mt_MemberDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Sub InitVars()
            Me.columnMemberCode = MyBase.Columns("MemberCode")
            Me.columnMemberName = MyBase.Columns("MemberName")
            Me.columnMemberTitleCode = MyBase.Columns("MemberTitleCode")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnICNew = MyBase.Columns("ICNew")
            Me.columnICOld = MyBase.Columns("ICOld")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnReligionCode = MyBase.Columns("ReligionCode")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnWeddingAnniversary = MyBase.Columns("WeddingAnniversary")
            Me.columnTelNo = MyBase.Columns("TelNo")
            Me.columnFaxNo = MyBase.Columns("FaxNo")
            Me.columnHpNo = MyBase.Columns("HpNo")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnEmailAdd = MyBase.Columns("EmailAdd")
            Me.columnResidentAdd1 = MyBase.Columns("ResidentAdd1")
            Me.columnResidentAdd2 = MyBase.Columns("ResidentAdd2")
            Me.columnResidentAdd3 = MyBase.Columns("ResidentAdd3")
            Me.columnResidentAdd4 = MyBase.Columns("ResidentAdd4")
            Me.columnCardNo = MyBase.Columns("CardNo")
            Me.columnCardName = MyBase.Columns("CardName")
            Me.columnCardTypeCode = MyBase.Columns("CardTypeCode")
            Me.columnMemberStatusCode = MyBase.Columns("MemberStatusCode")
            Me.columnRedemptionType = MyBase.Columns("RedemptionType")
            Me.columnNonActive = MyBase.Columns("NonActive")
            Me.columnJoinDate = MyBase.Columns("JoinDate")
            Me.columnExpireDate = MyBase.Columns("ExpireDate")
            Me.columnCancellationDate = MyBase.Columns("CancellationDate")
            Me.columnRemark1 = MyBase.Columns("Remark1")
            Me.columnRemark2 = MyBase.Columns("Remark2")
            Me.columnRemark3 = MyBase.Columns("Remark3")
            Me.columnBalancePoint = MyBase.Columns("BalancePoint")
            Me.columnReason = MyBase.Columns("Reason")
            Me.columnCurrentPoint = MyBase.Columns("CurrentPoint")
            Me.columnPassportNo = MyBase.Columns("PassportNo")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnNationCode = MyBase.Columns("NationCode")
            Me.columnMifareType = MyBase.Columns("MifareType")
            Me.columnPointLastUpdate = MyBase.Columns("PointLastUpdate")
            Me.columnMStatus = MyBase.Columns("MStatus")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitClass()
            Me.columnMemberCode = New Global.System.Data.DataColumn("MemberCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberCode)
            Me.columnMemberName = New Global.System.Data.DataColumn("MemberName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberName)
            Me.columnMemberTitleCode = New Global.System.Data.DataColumn("MemberTitleCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberTitleCode)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnICNew = New Global.System.Data.DataColumn("ICNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNew)
            Me.columnICOld = New Global.System.Data.DataColumn("ICOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICOld)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnReligionCode = New Global.System.Data.DataColumn("ReligionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligionCode)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnWeddingAnniversary = New Global.System.Data.DataColumn("WeddingAnniversary", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeddingAnniversary)
            Me.columnTelNo = New Global.System.Data.DataColumn("TelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelNo)
            Me.columnFaxNo = New Global.System.Data.DataColumn("FaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNo)
            Me.columnHpNo = New Global.System.Data.DataColumn("HpNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHpNo)
            Me.columnWebsite = New Global.System.Data.DataColumn("Website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebsite)
            Me.columnEmailAdd = New Global.System.Data.DataColumn("EmailAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAdd)
            Me.columnResidentAdd1 = New Global.System.Data.DataColumn("ResidentAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentAdd1)
            Me.columnResidentAdd2 = New Global.System.Data.DataColumn("ResidentAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentAdd2)
            Me.columnResidentAdd3 = New Global.System.Data.DataColumn("ResidentAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentAdd3)
            Me.columnResidentAdd4 = New Global.System.Data.DataColumn("ResidentAdd4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentAdd4)
            Me.columnCardNo = New Global.System.Data.DataColumn("CardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNo)
            Me.columnCardName = New Global.System.Data.DataColumn("CardName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardName)
            Me.columnCardTypeCode = New Global.System.Data.DataColumn("CardTypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardTypeCode)
            Me.columnMemberStatusCode = New Global.System.Data.DataColumn("MemberStatusCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberStatusCode)
            Me.columnRedemptionType = New Global.System.Data.DataColumn("RedemptionType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedemptionType)
            Me.columnNonActive = New Global.System.Data.DataColumn("NonActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonActive)
            Me.columnJoinDate = New Global.System.Data.DataColumn("JoinDate", GetType(DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJoinDate)
            Me.columnExpireDate = New Global.System.Data.DataColumn("ExpireDate", GetType(DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpireDate)
            Me.columnCancellationDate = New Global.System.Data.DataColumn("CancellationDate", GetType(DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancellationDate)
            Me.columnRemark1 = New Global.System.Data.DataColumn("Remark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark1)
            Me.columnRemark2 = New Global.System.Data.DataColumn("Remark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark2)
            Me.columnRemark3 = New Global.System.Data.DataColumn("Remark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark3)
            Me.columnBalancePoint = New Global.System.Data.DataColumn("BalancePoint", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalancePoint)
            Me.columnReason = New Global.System.Data.DataColumn("Reason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason)
            Me.columnCurrentPoint = New Global.System.Data.DataColumn("CurrentPoint", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentPoint)
            Me.columnPassportNo = New Global.System.Data.DataColumn("PassportNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassportNo)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.columnNationCode = New Global.System.Data.DataColumn("NationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationCode)
            Me.columnMifareType = New Global.System.Data.DataColumn("MifareType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMifareType)
            Me.columnPointLastUpdate = New Global.System.Data.DataColumn("PointLastUpdate", GetType(DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointLastUpdate)
            Me.columnMStatus = New Global.System.Data.DataColumn("MStatus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMemberCode}, True))
            Me.columnMemberCode.AllowDBNull = False
            Me.columnMemberCode.Unique = True
            Me.columnMemberCode.MaxLength = 20
            Me.columnMemberName.MaxLength = 100
            Me.columnMemberTitleCode.MaxLength = 20
            Me.columnICNew.MaxLength = 20
            Me.columnICOld.MaxLength = 20
            Me.columnSex.MaxLength = 1
            Me.columnRace.MaxLength = 1
            Me.columnReligionCode.MaxLength = 20
            Me.columnMaritalStatus.MaxLength = 1
            Me.columnTelNo.MaxLength = 100
            Me.columnFaxNo.MaxLength = 20
            Me.columnHpNo.MaxLength = 20
            Me.columnWebsite.MaxLength = 100
            Me.columnEmailAdd.MaxLength = 100
            Me.columnResidentAdd1.MaxLength = 100
            Me.columnResidentAdd2.MaxLength = 100
            Me.columnResidentAdd3.MaxLength = 100
            Me.columnResidentAdd4.MaxLength = 100
            Me.columnCardNo.MaxLength = 20
            Me.columnCardName.MaxLength = 100
            Me.columnCardTypeCode.MaxLength = 20
            Me.columnMemberStatusCode.MaxLength = 20
            Me.columnRemark1.MaxLength = 100
            Me.columnRemark2.MaxLength = 100
            Me.columnRemark3.MaxLength = 100
            Me.columnReason.MaxLength = 100
            Me.columnPassportNo.MaxLength = 50
            Me.columnCountryCode.MaxLength = 50
            Me.columnNationCode.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function NewVloy_mt_MemberRow() As Vloy_mt_MemberRow
            Return CType(Me.NewRow, Vloy_mt_MemberRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vloy_mt_MemberRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vloy_mt_MemberRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vloy_mt_MemberRowChangedEvent) Is Nothing) Then
                RaiseEvent Vloy_mt_MemberRowChanged(Me, New Vloy_mt_MemberRowChangeEvent(CType(e.Row, Vloy_mt_MemberRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vloy_mt_MemberRowChangingEvent) Is Nothing) Then
                RaiseEvent Vloy_mt_MemberRowChanging(Me, New Vloy_mt_MemberRowChangeEvent(CType(e.Row, Vloy_mt_MemberRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vloy_mt_MemberRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vloy_mt_MemberRowDeleted(Me, New Vloy_mt_MemberRowChangeEvent(CType(e.Row, Vloy_mt_MemberRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vloy_mt_MemberRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vloy_mt_MemberRowDeleting(Me, New Vloy_mt_MemberRowChangeEvent(CType(e.Row, Vloy_mt_MemberRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub RemoveVloy_mt_MemberRow(ByVal row As Vloy_mt_MemberRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
